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
    ChildIn bit NOT NULL,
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

-- NutritionEducationTopicsDataset
CREATE TABLE PamphletItem (
    CategoryID uniqueidentifier NOT NULL,
    Name varchar(50) NOT NULL,
    TypeID uniqueidentifier NOT NULL,
    DisplaySeqNr smallint NOT NULL,
    Description varchar(100) NOT NULL,
    PRIMARY KEY (CategoryID, TypeID)
);

-- SignaturePadDataset
CREATE TABLE SignaturePadPrompt (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    SignatureTypeCd varchar(4) NOT NULL,
    OutputLanguageCd varchar(4) NOT NULL,
    DisplayText varchar(500) NOT NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL,
    RecordedDt datetimeoffset NOT NULL,
    EffectiveDt datetimeoffset NOT NULL,
    EndDt datetimeoffset NULL
);

-- WaitlistDataset
CREATE TABLE WaitListCriteria (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    LA_ID uniqueidentifier NULL,
    InfantIn bit NOT NULL,
    ChildIn bit NOT NULL,
    ChildAgeCd varchar(4) NULL,
    PregnantIn bit NOT NULL,
    BreastfeedingIn bit NOT NULL,
    NotBreastfeedingIn bit NOT NULL,
    IncomeLevelNr smallint NULL,
    Priority1In bit NOT NULL,
    Priority2In bit NOT NULL,
    Priority3In bit NOT NULL,
    Priority4In bit NOT NULL,
    Priority5In bit NOT NULL,
    Priority6In bit NOT NULL,
    Priority7In bit NOT NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL,
    RecordedDt datetimeoffset NOT NULL,
    EffectiveDt datetimeoffset NOT NULL,
    EndDt datetimeoffset NULL
);

-- SurveyDataset (SurveyReadonlyDataset reads the same tables): surveys, their questions and the questions' answers;
-- SurveyResponse holds one row per answer a respondent chose, from which the SELECTs count respondents and responses.
CREATE TABLE Survey (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    LA_ID uniqueidentifier NULL,
    Cln_ID uniqueidentifier NULL,
    TitleDc varchar(50) NOT NULL,
    Status varchar(1) NOT NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL,
    BeginDt datetimeoffset NULL,
    EndDt datetimeoffset NULL
);

CREATE TABLE Question (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    Sur_ID uniqueidentifier NOT NULL,
    QuestionNr smallint NOT NULL,
    SingleAnsIn bit NULL,
    Description varchar(250) NOT NULL,
    Status varchar(1) NOT NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL,
    FOREIGN KEY (Sur_ID) REFERENCES Survey (ID)
);

CREATE TABLE Answer (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    Qst_ID uniqueidentifier NOT NULL,
    AnswerNr smallint NOT NULL,
    AnswerDc varchar(50) NULL,
    Status varchar(1) NOT NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    FOREIGN KEY (Qst_ID) REFERENCES Question (ID)
);

CREATE TABLE SurveyResponse (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    Ans_ID uniqueidentifier NOT NULL,
    RespondentID uniqueidentifier NOT NULL,
    FOREIGN KEY (Ans_ID) REFERENCES Answer (ID)
);

-- FMGrowingSeasonDataset: farmers' market growing seasons, their counties, agency headers and details; counties by state.
CREATE TABLE FMGrowingSeason (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    ChecksPerBookNr tinyint NOT NULL,
    PricePerCheckAmt decimal(10,2) NOT NULL,
    BooksPerBoxNr smallint NOT NULL,
    BudgetAmt decimal(10,2) NULL,
    RedemptionPercent decimal(5,2) NULL,
    DeclinePercent decimal(5,2) NULL,
    EstimatedAmt decimal(10,2) NULL,
    EstimatedPartCount int NULL,
    ProcessIn bit NOT NULL,
    PregnantIn bit NOT NULL,
    BreastfeedingIn bit NOT NULL,
    NotBreastfeedingIn bit NOT NULL,
    Infant_6to8In bit NOT NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL,
    Status varchar(1) NOT NULL,
    EstimatedDt datetimeoffset NULL,
    ProcessDt datetimeoffset NULL,
    SeasonStartDt datetimeoffset NOT NULL,
    SeasonEndDt datetimeoffset NOT NULL,
    Infant_9to11In bit NOT NULL,
    Child_12to17In bit NOT NULL,
    Child_18to23In bit NOT NULL,
    Child_24to35In bit NOT NULL,
    Child_36to47In bit NOT NULL,
    Child_48to60In bit NOT NULL
);

CREATE TABLE FMGrowingSeasonCounty (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    FMGS_ID uniqueidentifier NOT NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    Insertdt datetime NOT NULL,
    CountyNr int NOT NULL,
    FOREIGN KEY (FMGS_ID) REFERENCES FMGrowingSeason (ID)
);

CREATE TABLE FMAgencyGrowingSeasonHeader (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    FMGS_ID uniqueidentifier NOT NULL,
    LA_ID uniqueidentifier NOT NULL,
    FOREIGN KEY (FMGS_ID) REFERENCES FMGrowingSeason (ID)
);

CREATE TABLE FMAgencyGrowingSeasonDetail (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    FMAGSH_ID uniqueidentifier NOT NULL,
    StartingCouponNr int NULL,
    EndingCouponNr int NULL,
    FOREIGN KEY (FMAGSH_ID) REFERENCES FMAgencyGrowingSeasonHeader (ID)
);

CREATE TABLE County (
    CountyNr int NOT NULL,
    CountyNm varchar(13) NOT NULL,
    State varchar(2) NOT NULL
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
