-- NovDb.mdb as shipped, empty: the schema and seed rows, for sqlite3 (the build runs
-- "sqlite3 NovDb.mdb < NovDb.sql" when the output folder has no NovDb.mdb). The program reads it
-- through stubs/OleDb.vb, where these declared types come back as Access gives them:
-- INT = Long (Integer), DOUBLE = Double/Currency, DATETIME = Date/Time (stored as
-- 'yyyy-MM-dd HH:mm:ss' text), BIT = Yes/No (Boolean), TEXT = Text/Memo.
-- An AutoNumber is INTEGER PRIMARY KEY AUTOINCREMENT: the command builder leaves it out of its
-- INSERTs, and a deleted id is never given again. A Yes/No is never Null, as in Jet: an explicit
-- Null becomes the default 0 (NOT NULL ON CONFLICT REPLACE).
-- Column order matters where the code reads SELECT * by position. There are no foreign keys:
-- the first run deletes the placeholder property before its rows.

BEGIN TRANSACTION;

-- Empty: that is how the login knows a first run. Item(5) is PasValid.
CREATE TABLE tblUser (
    UserId INTEGER PRIMARY KEY AUTOINCREMENT,
    RegNum DOUBLE,
    ModoulType TEXT,
    RegStartDate DATETIME,
    RegEndDate DATETIME,
    PasValid TEXT,
    HdSn TEXT,
    Reshet TEXT,
    NechesMax INT
);

CREATE TABLE tblSochen (
    SochenId INTEGER PRIMARY KEY AUTOINCREMENT,
    FullName TEXT,
    Pel TEXT,
    Email TEXT,
    WebSite TEXT
);

CREATE TABLE tblPasswordAdmin (
    PassRegId INTEGER PRIMARY KEY AUTOINCREMENT,
    Sisma TEXT
);

-- Empty: the main window knows a first run by it. Item(1) the date, Item(2) the start time,
-- Item(3) the closing time.
CREATE TABLE tblEntries (
    EntryId INTEGER PRIMARY KEY AUTOINCREMENT,
    EnterDate DATETIME,
    EnterTime TEXT,
    ExitTime TEXT
);

CREATE TABLE tblNeches (
    NechesId INTEGER PRIMARY KEY AUTOINCREMENT,
    Address TEXT,
    City TEXT,
    Zip TEXT,
    VaadEmail TEXT
);

CREATE TABLE tblDayarim (
    DayarId INTEGER PRIMARY KEY AUTOINCREMENT,
    NechesId INT,
    DiraNum INT,
    Dayar1 TEXT,
    Dayar2 TEXT,
    Lname TEXT,
    Status TEXT,
    Paeil TEXT,
    Tel TEXT,
    Pel TEXT,
    Avoda TEXT,
    Email TEXT,
    Remark TEXT
);

CREATE TABLE tblVaadMembers (
    VMemberNameId INTEGER PRIMARY KEY AUTOINCREMENT,
    NechesId INT,
    VMemberName TEXT
);

CREATE TABLE tblSugTakbul (
    SugTakbulId INTEGER PRIMARY KEY AUTOINCREMENT,
    NechesId INT,
    SugTakbul TEXT
);

CREATE TABLE tblSugHotzaa (
    SugHotzaaId INTEGER PRIMARY KEY AUTOINCREMENT,
    NechesId INT,
    SugHotzaa TEXT
);

CREATE TABLE tblVcheshbon (
    VcheshbonId INTEGER PRIMARY KEY AUTOINCREMENT,
    NechesId INT,
    ItratPticha DOUBLE,
    PtichaDate DATETIME,
    BankNum TEXT,
    SnifNum TEXT,
    CheshbonNum TEXT
);

CREATE TABLE tblTakbulim (
    TakbulId INTEGER PRIMARY KEY AUTOINCREMENT,
    NechesId INT,
    DayarId INT,
    Tdate DATETIME,
    SugTakbul TEXT,
    OfenTashlum TEXT,
    Perut TEXT,
    CheckNum TEXT,
    BankNum TEXT,
    SnifNum TEXT,
    CheshbonNum TEXT,
    Pdate DATETIME,
    VaadMember TEXT,
    KabalaNum INT,
    Schum DOUBLE
);

CREATE TABLE tblHotzaot (
    HotzaaId INTEGER PRIMARY KEY AUTOINCREMENT,
    NechesId INT,
    Hdate DATETIME,
    SugHotzaa TEXT,
    Perut TEXT,
    OfenTashlum TEXT,
    CheckNum TEXT,
    BankNum TEXT,
    SnifNum TEXT,
    CheshbonNum TEXT,
    Pdate DATETIME,
    Sapak TEXT,
    Kabala TEXT,
    Schum DOUBLE
);

-- ChyuvItra is what frmGviya's ALTER TABLE ... MONEY would add; made here, last.
CREATE TABLE tblGviya (
    GviyaId INTEGER PRIMARY KEY AUTOINCREMENT,
    NechesId INT,
    DiraNum INT,
    Shana INT,
    SchumShnati DOUBLE,
    Jan01 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Feb02 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Mar03 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Apr04 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    May05 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Jun06 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Jul07 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Aug08 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Sep09 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Oct10 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Nov11 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Dec12 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    ChyuvItra DOUBLE DEFAULT 0
);

CREATE TABLE tblAsefa (
    AsefaId INTEGER PRIMARY KEY AUTOINCREMENT,
    NechesId INT,
    ADate DATETIME,
    Subject TEXT,
    Message TEXT,
    SachMishtatfim INT,
    Bead INT,
    Neged INT,
    Nidcha INT,
    Huskam TEXT,
    YoshevRoshVaad TEXT
);

CREATE TABLE tblAsefaMishtatfim (
    MishtatefId INTEGER PRIMARY KEY AUTOINCREMENT,
    NechesId INT,
    AsefaId INT,
    MishtatefName TEXT
);

CREATE TABLE tblLetter (
    LetterId INTEGER PRIMARY KEY AUTOINCREMENT,
    DayarId INT,
    NechesId INT,
    Ldate DATETIME,
    ToLetter TEXT,
    TochenLetter TEXT
);

-- The table frmMain's Access DDL would make (COUNTER, LONG, datetime, VARCHAR(255), YesNo).
CREATE TABLE tblTizkoret (
    TizkoretId INTEGER PRIMARY KEY AUTOINCREMENT,
    NechesId INT,
    Tdate DATETIME,
    Ttime DATETIME,
    Tizkoret TEXT,
    Butza BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0
);

-- The built-in agent.
INSERT INTO tblSochen (SochenId, FullName, Pel, Email, WebSite)
VALUES (1, 'ישראל ישראלי', '050-0000000', 'support@vendor.example', 'http://vendor.example/');

-- The "program disabled" row: any Sisma but '5252'.
INSERT INTO tblPasswordAdmin (PassRegId, Sisma) VALUES (49, '0');

-- The placeholder property, the only one, with the rows that adding a property creates. The
-- first run deletes them all.
INSERT INTO tblNeches (NechesId, Address, City, Zip, VaadEmail)
VALUES (1, 'רחוב הנכס 0', 'עיר הנכס', '00000', 'vaademail');
INSERT INTO tblDayarim (DayarId, NechesId, DiraNum, Dayar1, Dayar2, Lname, Status, Paeil, Tel, Pel, Avoda, Email, Remark)
VALUES (1, 1, 1, 'אלמוני', 'אלמונית', 'פלוני', 'בעל בית', 'כן', '00-0000000', '000-0000000', '00-0000000', 'None', 'ללא הערות');
INSERT INTO tblVaadMembers (VMemberNameId, NechesId, VMemberName) VALUES (1, 1, 'הנהלה');
INSERT INTO tblSugTakbul (SugTakbulId, NechesId, SugTakbul) VALUES (1, 1, 'ועד בית');
INSERT INTO tblSugHotzaa (SugHotzaaId, NechesId, SugHotzaa) VALUES (1, 1, 'שונות');
INSERT INTO tblVcheshbon (VcheshbonId, NechesId, ItratPticha, PtichaDate, BankNum, SnifNum, CheshbonNum)
VALUES (1, 1, 0, '2000-01-01 00:00:00', '0', '0', '0');

COMMIT;
