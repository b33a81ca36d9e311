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
