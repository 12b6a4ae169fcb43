-- BJ.mdb in its plainest form, as an SQLite file for the OleDb stand-in: the tables of BJDataSet
-- with their columns and types, autoincrementing keys and no rows.
CREATE TABLE tblBird (CommonID INTEGER PRIMARY KEY AUTOINCREMENT, JPID INTEGER, JPMoku TEXT, JPKa TEXT,
    JPName TEXT, Yomi TEXT, USID INTEGER, USName TEXT, [Order] TEXT, Family TEXT, ScientificName TEXT,
    Check1 BIT DEFAULT 0, FirstCheckDate1 DATETIME, Check2 BIT DEFAULT 0, FirstCheckDate2 DATETIME,
    Check3 BIT DEFAULT 0, FirstCheckDate3 DATETIME, Note TEXT, Length TEXT, Width TEXT, Habitat TEXT,
    FieldMarks TEXT);
CREATE TABLE tblJournal (JournalID INTEGER PRIMARY KEY AUTOINCREMENT, [Date] DATETIME, TimeStart DATETIME,
    TimeEnd DATETIME, Weather TEXT, SiteID INTEGER, Participants TEXT, Note TEXT);
CREATE TABLE tblSighting (SightingID INTEGER PRIMARY KEY AUTOINCREMENT, JournalID INTEGER, BirdID INTEGER,
    HowMany SMALLINT, DateTimeSighted DATETIME, Note TEXT);
CREATE TABLE tblSite (SiteID INTEGER PRIMARY KEY AUTOINCREMENT, SiteName TEXT, Prefecture TEXT,
    SiteAddress TEXT, Admin TEXT, Contact TEXT, VisitorCenter TEXT, Admission TEXT, Parking TEXT,
    OpenClose TEXT, Type TEXT, Accessibility TEXT, Note TEXT, Evaluation TEXT, Photography TEXT,
    Jan TEXT, Feb TEXT, Mar TEXT, Apr TEXT, May TEXT, Jun TEXT, Jul TEXT, Aug TEXT, Sep TEXT, Oct TEXT,
    Nov TEXT, Dec TEXT, Habitat TEXT, BirdingTime TEXT);
