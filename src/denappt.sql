-- Schema of denappt.mdb (a SQLite file opened through the stubs/OleDb stand-in):
-- tables and columns as in the typed denapptDataSet, in its column order. As in Jet, a Yes/No column holds No when no
-- value is given.
CREATE TABLE dappoint (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    adate DATETIME,
    chair VARCHAR(5),
    timeslot VARCHAR(5),
    pdetails VARCHAR(255),
    mobile VARCHAR(15),
    pemail VARCHAR(100),
    opname VARCHAR(30)
);

CREATE TABLE holidays (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    hdate DATETIME,
    hdesc VARCHAR(100)
);

CREATE TABLE opname (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    opname VARCHAR(30),
    mobile VARCHAR(15),
    oemail VARCHAR(100),
    sendemail BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    sendtomaster BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0
);

CREATE TABLE slotmaster (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    timeslot VARCHAR(50)
);
