-- zipbase.mdb: the schema of the typed DataSet zipbaseDataSet (zipbaseDataSet.Designer.vb), as a SQLite database the build makes
-- with sqlite3. Names, keys and text sizes are the DataSet's; Jet Memo text (MaxLength 536870910) is MEMO.
-- Text compares without regard to case, as Jet does.

CREATE TABLE ZIPCODES (
    ZIP TEXT(5) COLLATE NOCASE NOT NULL,
    CITY TEXT(35) COLLATE NOCASE,
    STATE TEXT(2) COLLATE NOCASE,
    COUNTY TEXT(35) COLLATE NOCASE,
    PRIMARY KEY (ZIP)
);

-- VisualSettings fills its sample grid with the city "Omaha".
INSERT INTO ZIPCODES (ZIP, CITY, STATE, COUNTY) VALUES ('68102', 'OMAHA', 'NE', 'DOUGLAS');
INSERT INTO ZIPCODES (ZIP, CITY, STATE, COUNTY) VALUES ('68104', 'OMAHA', 'NE', 'DOUGLAS');
