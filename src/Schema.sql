-- The WIC database tables that this library's TableAdapters and DataUtility's procedures use.
-- Plain DDL in SQL Server's type names; the SQL Server stand-in (stubs/SqlServer) loads it into SQLite.

CREATE TABLE Clinic (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    NumFIsIssued tinyint NULL
);

CREATE TABLE FoodInstrument (
    ID uniqueidentifier NOT NULL PRIMARY KEY
);

CREATE TABLE ForwardFacingID (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    Cln_ID uniqueidentifier NOT NULL,
    TypeNm varchar(50) NOT NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    FOREIGN KEY (Cln_ID) REFERENCES Clinic (ID)
);

CREATE TABLE Organization (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    Name varchar(50) NOT NULL,
    OrganizationTypeCd varchar(4) NOT NULL,
    BusinessAreaCode varchar(3) NULL,
    BusinessPhoneNr varchar(7) NULL,
    BusinessPhoneExt varchar(5) NULL,
    FaxAreaCode varchar(3) NULL,
    FaxPhoneNumber varchar(7) NULL,
    EmailAddress varchar(50) NULL,
    WICUseCd varchar(4) NULL,
    AttentionNm varchar(40) NULL,
    StreetAddrLine1 varchar(30) NULL,
    StreetAddrLine2 varchar(30) NULL,
    POBox varchar(10) NULL,
    Suite varchar(5) NULL,
    City varchar(30) NOT NULL,
    State varchar(2) NOT NULL,
    ZipCode varchar(5) NOT NULL,
    ZipPlus4 varchar(4) NULL,
    CountyNm varchar(13) NOT NULL,
    Status varchar(1) NOT NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL
);

CREATE TABLE ClinicOrganization (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    Cln_ID uniqueidentifier NOT NULL,
    Org_ID uniqueidentifier NOT NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    FOREIGN KEY (Cln_ID) REFERENCES Clinic (ID),
    FOREIGN KEY (Org_ID) REFERENCES Organization (ID)
);

-- Nutrition education: topics, their subtopics and pamphlets, the subtopics' counseling points, classes.
CREATE TABLE NutritionEducationTopic (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    Name varchar(50) NOT NULL,
    InfantIn bit NOT NULL,
    ChildIn bit NULL,
    PregnantIn bit NOT NULL,
    BreastfeedingIn bit NOT NULL,
    NotBreastfeedingIn bit NOT NULL,
    DisplaySeqNr tinyint NOT NULL,
    Status varchar(1) NOT NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL
);

CREATE TABLE NutritionEducationSubTopic (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    NETop_ID uniqueidentifier NOT NULL,
    Name varchar(50) NOT NULL,
    DisplaySeqNr tinyint NOT NULL,
    Status varchar(1) NOT NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL,
    FOREIGN KEY (NETop_ID) REFERENCES NutritionEducationTopic (ID)
);

CREATE TABLE NutritionEducationCounselingPoint (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    NESubTop_ID uniqueidentifier NOT NULL,
    Name varchar(50) NOT NULL,
    DisplaySeqNr tinyint NOT NULL,
    Status varchar(1) NOT NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL,
    FOREIGN KEY (NESubTop_ID) REFERENCES NutritionEducationSubTopic (ID)
);

CREATE TABLE NutritionEducationPamphlet (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    NETop_ID uniqueidentifier NOT NULL,
    LA_ID uniqueidentifier NULL,
    Name varchar(50) NOT NULL,
    Status varchar(1) NOT NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL,
    FOREIGN KEY (NETop_ID) REFERENCES NutritionEducationTopic (ID)
);

CREATE TABLE NutritionEducationClass (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    LA_ID uniqueidentifier NULL,
    Name varchar(65) NOT NULL,
    DisplaySeqNr smallint NOT NULL,
    Status varchar(1) NOT NULL
);

-- BFPCSetupDataset: breastfeeding peer counselors, their details, and the participants each one counts.
CREATE TABLE BFPeerCounselor (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    Stfp_ID uniqueidentifier NOT NULL,
    LanguageCd varchar(4) NULL,
    EducationLevelCd varchar(4) NULL,
    BreastFeedingEdCd varchar(4) NULL,
    PrimaryAreaCode varchar(3) NULL,
    PrimaryPhoneNr varchar(7) NULL,
    PrimaryPhoneTypeCd varchar(4) NULL,
    AlternateAreaCode varchar(3) NULL,
    AlternatePhoneNr varchar(7) NULL,
    AlternatePhoneTypeCd varchar(4) NULL,
    City varchar(30) NULL,
    ZipCode varchar(5) NOT NULL,
    Notes varchar(200) NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL,
    RecordedDt datetimeoffset NOT NULL
);

CREATE TABLE BFPeerCounselorDetail (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    BFPeerCounselor_ID uniqueidentifier NOT NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL,
    EffectiveDt datetimeoffset NULL,
    DeactivationDt datetimeoffset NULL,
    FOREIGN KEY (BFPeerCounselor_ID) REFERENCES BFPeerCounselor (ID)
);

CREATE TABLE BFPCContact (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    BFPC_ID uniqueidentifier NOT NULL,
    FOREIGN KEY (BFPC_ID) REFERENCES BFPeerCounselor (ID)
);

-- BloodWorkRiskValueDataSet: hemoglobin and hematocrit risk levels (one decimal place) by altitude and smoking.
CREATE TABLE BloodRiskValue (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    BloodCd varchar(4) NOT NULL,
    AltitudeCd varchar(4) NOT NULL,
    SmokingCd varchar(4) NULL,
    FirstTrimesterLevelNr decimal(4,1) NOT NULL,
    SecondTrimesterLevelNr decimal(4,1) NOT NULL,
    ThirdTrimesterLevelNr decimal(4,1) NOT NULL,
    PPUnder15LevelNr decimal(4,1) NOT NULL,
    PPUnder18LevelNr decimal(4,1) NOT NULL,
    PPOver18LevelNr decimal(4,1) NOT NULL,
    InfantUnder1YearNr decimal(4,1) NULL,
    InfantUnder2YearNr decimal(4,1) NULL,
    InfantUnder5YearNr decimal(4,1) NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL
);
