-- DailyLog.mdb: the schema of the typed DataSet DsDailyLog (DsDailyLog.Designer.vb), as a SQLite database the build makes
-- with sqlite3. Names, keys and text sizes are the DataSet's; Jet Memo text (MaxLength 536870910) is MEMO.
-- Text compares without regard to case, as Jet does.

CREATE TABLE Cite (
    Cite_ID TEXT(50) COLLATE NOCASE NOT NULL,
    Log_ID TEXT(50) COLLATE NOCASE,
    Cite_Number TEXT(20) COLLATE NOCASE,
    Cite_Charge TEXT(50) COLLATE NOCASE,
    Cite_Type TEXT(20) COLLATE NOCASE,
    Cite_Name TEXT(50) COLLATE NOCASE,
    Cite_IdentNum TEXT(25) COLLATE NOCASE,
    Cite_Date DATETIME,
    Cite_Stamp DATETIME,
    Cite_IsNew BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    PRIMARY KEY (Cite_ID)
);
CREATE TABLE Log (
    Log_ID TEXT(50) COLLATE NOCASE NOT NULL,
    Log_Start DATETIME,
    Log_End DATETIME,
    Log_User TEXT(35) COLLATE NOCASE,
    Log_EntryType TEXT(50) COLLATE NOCASE,
    Log_Entry MEMO COLLATE NOCASE,
    Log_Stamp DATETIME,
    Log_Location TEXT(50) COLLATE NOCASE,
    Log_TngExists BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Log_UseExists BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Log_Reference TEXT(25) COLLATE NOCASE,
    Log_TngNum TEXT(50) COLLATE NOCASE,
    Log_UseNum TEXT(50) COLLATE NOCASE,
    Log_VetNum TEXT(50) COLLATE NOCASE,
    Log_IsNew BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    PRIMARY KEY (Log_ID)
);
CREATE TABLE LogType (
    LogType_ID TEXT(50) COLLATE NOCASE NOT NULL,
    LogType_Type TEXT(25) COLLATE NOCASE,
    LogType_Stamp DATETIME,
    LogType_IsNew BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    PRIMARY KEY (LogType_ID)
);

-- The data set's relation of Log to Cite, as an Access relationship with cascading delete: an entry deleted takes
-- its citations along (the exports delete and insert entries with them).
CREATE TRIGGER Log_delete AFTER DELETE ON Log BEGIN DELETE FROM Cite WHERE Log_ID = old.Log_ID; END;

-- Named by DailyLog.ReportsAndTableCheck.vb (checkTable) but held by no DataSet. Its presence tells
-- checkTable that this database already has the MEMO Log_Entry and TEXT(50) Log_EntryType above.
CREATE TABLE tblCheckData (
    tblCheckDataID TEXT(50) COLLATE NOCASE NOT NULL,
    tblCheckData_DBlevel NUMBER,
    tblCheckData_Date DATE,
    PRIMARY KEY (tblCheckDataID)
);
