-- Schema of dentalrecords2012.mdb (a SQLite file opened through the stubs/OleDb stand-in):
-- tables and columns as in the typed dentalrecords2012DataSet, in its column order. As in Jet, a Yes/No column holds No
-- when no value is given, and text that queries compare with = compares without regard to case (COLLATE NOCASE).
CREATE TABLE ddigital (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    pnumber INTEGER,
    dtype VARCHAR(5),
    ddname VARCHAR(255) COLLATE NOCASE,
    keyword VARCHAR(255)
);

CREATE TABLE dfamily (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    fname VARCHAR(100),
    rdate DATETIME,
    address VARCHAR(255),
    city VARCHAR(50),
    pin VARCHAR(10),
    state VARCHAR(50),
    country VARCHAR(50),
    phone1 VARCHAR(15),
    phone2 VARCHAR(15),
    familydue INTEGER,
    familiypaid INTEGER,
    mail BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    lvisit DATETIME,
    fdetails LONGTEXT
);

CREATE TABLE dmaster (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    mname VARCHAR(30),
    mtype VARCHAR(5) COLLATE NOCASE,
    mdesc VARCHAR(255)
);

CREATE TABLE dpatient (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    familyno INTEGER,
    pname VARCHAR(100),
    rdate DATETIME,
    birthdate DATETIME,
    sex VARCHAR(1),
    occupation VARCHAR(30),
    complaint VARCHAR(30),
    health VARCHAR(200),
    stat VARCHAR(1),
    asa VARCHAR(1),
    category VARCHAR(30),
    mobile VARCHAR(15),
    emailid VARCHAR(50),
    referred VARCHAR(50),
    recall DATETIME,
    lvisit DATETIME,
    due INTEGER,
    paid INTEGER,
    pdetails LONGTEXT,
    rxpland LONGTEXT
);

CREATE TABLE dwork (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    wdate DATETIME,
    pnumber INTEGER,
    due INTEGER,
    paid INTEGER,
    product INTEGER,
    wtype VARCHAR(30),
    [operator] VARCHAR(30) COLLATE NOCASE,
    periods INTEGER,
    CB VARCHAR(1),
    units INTEGER,
    workdone LONGTEXT,
    rxname VARCHAR(255)
);

CREATE TABLE Labwork (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    wdate DATETIME,
    lname VARCHAR(30),
    status VARCHAR(10) COLLATE NOCASE,
    wdesc LONGTEXT,
    [operator] VARCHAR(30),
    cdate DATETIME,
    phase VARCHAR(10),
    lwtype VARCHAR(30),
    pnumber INTEGER
);

CREATE TABLE rxtypes (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    rxname VARCHAR(100),
    rxdescription LONGTEXT
);

CREATE TABLE trplan (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    tdate DATETIME,
    pnumber INTEGER,
    [plan] LONGTEXT
);

CREATE TABLE Analysis (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    xseriesy1 INTEGER,
    xseriesy2 INTEGER,
    xseriesy3 INTEGER,
    xseriesy4 INTEGER,
    Name1 VARCHAR(50),
    Name2 VARCHAR(50),
    name3 VARCHAR(50),
    name4 VARCHAR(50)
);

CREATE TABLE SMSdata (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Username VARCHAR(10),
    [Password] VARCHAR(10),
    ginfo VARCHAR(255),
    vdate DATETIME,
    balance INTEGER,
    baldate DATETIME,
    clinicname VARCHAR(30),
    caddress VARCHAR(255),
    ccity VARCHAR(50),
    cpin VARCHAR(10),
    iseries VARCHAR(5),
    inumber INTEGER,
    rnumber INTEGER,
    itopmargin INTEGER,
    ileftmargin INTEGER,
    rtopmargin INTEGER,
    rleftmargin INTEGER,
    reptopmargin INTEGER,
    repleftmargin INTEGER,
    rxtopmargin INTEGER,
    rxleftmargin INTEGER,
    lntopmargin INTEGER,
    lnleftmargin INTEGER,
    semail VARCHAR(100),
    susername VARCHAR(20),
    spassword VARCHAR(10),
    smtpserver VARCHAR(100),
    tptopmargin INTEGER,
    tpleftmargin INTEGER
);

-- The one settings row that Billing, Treatment Plan, the SMS screens and the settings screens read: the blank texts that
-- geninfo and SMSinfo give a row they make, and zero numbers.
INSERT INTO SMSdata (Username, [Password], ginfo, balance, clinicname, caddress, ccity, cpin, iseries, inumber, rnumber, itopmargin,
    ileftmargin, rtopmargin, rleftmargin, reptopmargin, repleftmargin, rxtopmargin, rxleftmargin, lntopmargin, lnleftmargin,
    tptopmargin, tpleftmargin)
    VALUES ('   ', '   ', '    ', 0, '    ', '    ', '    ', '   ', '   ', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0);

CREATE TABLE Invoice (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    pnumber INTEGER,
    idate DATETIME,
    inumber VARCHAR(15),
    ihead01 VARCHAR(255),
    ihead02 VARCHAR(255),
    ihead03 VARCHAR(255),
    ihead04 VARCHAR(255),
    ihead05 VARCHAR(255),
    ihead06 VARCHAR(255),
    ihead07 VARCHAR(255),
    ihead08 VARCHAR(255),
    ihead09 VARCHAR(255),
    ihead10 VARCHAR(255),
    unit01 INTEGER,
    unit02 INTEGER,
    unit03 INTEGER,
    unit04 INTEGER,
    unit05 INTEGER,
    unit06 INTEGER,
    unit07 INTEGER,
    unit08 INTEGER,
    unit09 INTEGER,
    unit10 INTEGER,
    amt01 INTEGER,
    amt02 INTEGER,
    amt03 INTEGER,
    amt04 INTEGER,
    amt05 INTEGER,
    amt06 INTEGER,
    amt07 INTEGER,
    amt08 INTEGER,
    amt09 INTEGER,
    amt10 INTEGER,
    details LONGTEXT
);

CREATE TABLE medicalhelp (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    condition VARCHAR(100),
    details LONGTEXT
);

CREATE TABLE labmaster (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    lname VARCHAR(100),
    laddress VARCHAR(255),
    lcity VARCHAR(50),
    lpin VARCHAR(15),
    lemail VARCHAR(100),
    lphone1 VARCHAR(15),
    lphone2 VARCHAR(15),
    lmobile VARCHAR(15),
    lcontact VARCHAR(100)
);

CREATE TABLE inventory (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    iname VARCHAR(100),
    pdate DATETIME,
    vendor VARCHAR(100),
    units INTEGER,
    description VARCHAR(255),
    status VARCHAR(10),
    amount VARCHAR(255),
    ldate DATETIME,
    stinfo VARCHAR(255),
    category VARCHAR(15)
);

CREATE TABLE chart (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Pnumber INTEGER,
    Tooth VARCHAR(2),
    cdate DATETIME,
    ccode VARCHAR(10)
);
