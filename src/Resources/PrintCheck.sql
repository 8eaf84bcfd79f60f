-- Schema and first rows of the bundled database PrintCheck.mdb (an SQLite file here, read
-- through the OleDb stand-in in stubs/OleDb). Types are Access's: INTEGER = Long Integer,
-- SMALLINT = Integer, CURRENCY = Currency, DATETIME = Date/Time, VARCHAR(n) = Text(n),
-- IMAGE = OLE Object; text compares without case, as in Jet.
-- Build: rm -f PrintCheck.mdb && sqlite3 PrintCheck.mdb < PrintCheck.sql
-- (or python3 -c "import sqlite3; sqlite3.connect('PrintCheck.mdb').executescript(open('PrintCheck.sql').read())")

CREATE TABLE TblBanc (
    idbanc INTEGER PRIMARY KEY AUTOINCREMENT,
    libbanc VARCHAR(50) COLLATE NOCASE,
    mntxy VARCHAR(20) COLLATE NOCASE,
    ordxy VARCHAR(20) COLLATE NOCASE,
    ltr1xy VARCHAR(20) COLLATE NOCASE,
    ltr2xy VARCHAR(20) COLLATE NOCASE,
    datexy VARCHAR(20) COLLATE NOCASE,
    ltr1nbr SMALLINT
);

CREATE TABLE TblSociete (
    cod_soc VARCHAR(5) COLLATE NOCASE PRIMARY KEY,
    Lib_Soc VARCHAR(255) COLLATE NOCASE,
    Adr_Soc VARCHAR(100) COLLATE NOCASE,
    Tin VARCHAR(50) COLLATE NOCASE,
    Tel_Soc VARCHAR(50) COLLATE NOCASE,
    Fax_Soc VARCHAR(50) COLLATE NOCASE,
    Mail_Soc VARCHAR(50) COLLATE NOCASE,
    Resp_Soc VARCHAR(50) COLLATE NOCASE,
    Logo IMAGE
);

CREATE TABLE TblUser (
    IDUser INTEGER PRIMARY KEY AUTOINCREMENT,
    User_Login VARCHAR(255) COLLATE NOCASE,
    Pass VARCHAR(255) COLLATE NOCASE,
    Ty_pe VARCHAR(255) COLLATE NOCASE
);

CREATE TABLE TblCheck (
    idcheck INTEGER PRIMARY KEY AUTOINCREMENT,
    mntcheck CURRENCY,
    ordercheck VARCHAR(100) COLLATE NOCASE,
    idbanc INTEGER,
    iduser INTEGER,
    datecheck DATETIME,
    heurecheck DATETIME,
    numcheck VARCHAR(100) COLLATE NOCASE,
    propcheck VARCHAR(100) COLLATE NOCASE,
    cod_soc VARCHAR(5) COLLATE NOCASE,
    placecheck VARCHAR(50) COLLATE NOCASE
);

CREATE TABLE TblLogo (
    Logo IMAGE
);

CREATE VIEW QueryCheck AS
SELECT TblCheck.idcheck, TblCheck.mntcheck, TblCheck.ordercheck, TblCheck.idbanc, TblBanc.libbanc,
       TblCheck.iduser, TblUser.User_Login, TblCheck.datecheck, TblCheck.heurecheck, TblCheck.numcheck,
       TblCheck.propcheck, TblCheck.cod_soc, TblSociete.Lib_Soc, TblCheck.placecheck
FROM ((TblCheck LEFT JOIN TblBanc ON TblCheck.idbanc = TblBanc.idbanc)
      LEFT JOIN TblUser ON TblCheck.iduser = TblUser.IDUser)
      LEFT JOIN TblSociete ON TblCheck.cod_soc = TblSociete.cod_soc;

INSERT INTO TblUser (User_Login, Pass, Ty_pe) VALUES ('admin', 'admin', 'Administrateur');
INSERT INTO TblSociete (cod_soc, Lib_Soc) VALUES ('001', 'MA SOCIETE');
