-- Organisation file "BELTADOR ns.org" (program folder): organisation data and registration name, members,
-- their horses, the points table and payout schedule, member-report staging. *.hsab backups are copies of it.
-- OrgData_tbl, Points_tbl and PaySch_tbl are copied to and from scheme files (*.hsas) with INSERT ... SELECT *,
-- so they must stay column for column the same as in Scheme.sql. Types as in Show.sql.

CREATE TABLE OrgData_tbl (OrgName TEXT COLLATE NOCASE NOT NULL DEFAULT '' PRIMARY KEY,
  OrgAdd1 TEXT COLLATE NOCASE NOT NULL DEFAULT '', OrgAdd2 TEXT COLLATE NOCASE NOT NULL DEFAULT '',
  OrgCity TEXT COLLATE NOCASE NOT NULL DEFAULT '', OrgState TEXT COLLATE NOCASE NOT NULL DEFAULT '',
  OrgZip TEXT COLLATE NOCASE NOT NULL DEFAULT '', OrgPhone TEXT COLLATE NOCASE NOT NULL DEFAULT '',
  OrgFax TEXT COLLATE NOCASE NOT NULL DEFAULT '', OrgEmail TEXT COLLATE NOCASE NOT NULL DEFAULT '',
  OrgMemFee CURRENCY NOT NULL DEFAULT 0, OrgLogo TEXT COLLATE NOCASE NOT NULL DEFAULT '',
  UseLogo BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0, RegName TEXT COLLATE NOCASE NOT NULL DEFAULT 'Demo org',
  CutOff INT NOT NULL DEFAULT 0, MinMultiP DOUBLE NOT NULL DEFAULT 1,
  IsPrcnt BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0, Version DOUBLE NOT NULL DEFAULT 4.2);
-- Points_tbl: points by place (rows) and number of exhibitors in the class (X1..X20);
-- PaySch_tbl: payout by place and number of exhibitors (P1..P20), an amount or a fraction of the class fee.
CREATE TABLE Points_tbl (Place INT PRIMARY KEY, X1 DOUBLE DEFAULT 0, X2 DOUBLE DEFAULT 0,
  X3 DOUBLE DEFAULT 0, X4 DOUBLE DEFAULT 0, X5 DOUBLE DEFAULT 0, X6 DOUBLE DEFAULT 0,
  X7 DOUBLE DEFAULT 0, X8 DOUBLE DEFAULT 0, X9 DOUBLE DEFAULT 0, X10 DOUBLE DEFAULT 0,
  X11 DOUBLE DEFAULT 0, X12 DOUBLE DEFAULT 0, X13 DOUBLE DEFAULT 0, X14 DOUBLE DEFAULT 0,
  X15 DOUBLE DEFAULT 0, X16 DOUBLE DEFAULT 0, X17 DOUBLE DEFAULT 0, X18 DOUBLE DEFAULT 0,
  X19 DOUBLE DEFAULT 0, X20 DOUBLE DEFAULT 0);
CREATE TABLE PaySch_tbl (Place INT PRIMARY KEY, P1 DOUBLE DEFAULT 0, P2 DOUBLE DEFAULT 0,
  P3 DOUBLE DEFAULT 0, P4 DOUBLE DEFAULT 0, P5 DOUBLE DEFAULT 0, P6 DOUBLE DEFAULT 0,
  P7 DOUBLE DEFAULT 0, P8 DOUBLE DEFAULT 0, P9 DOUBLE DEFAULT 0, P10 DOUBLE DEFAULT 0,
  P11 DOUBLE DEFAULT 0, P12 DOUBLE DEFAULT 0, P13 DOUBLE DEFAULT 0, P14 DOUBLE DEFAULT 0,
  P15 DOUBLE DEFAULT 0, P16 DOUBLE DEFAULT 0, P17 DOUBLE DEFAULT 0, P18 DOUBLE DEFAULT 0,
  P19 DOUBLE DEFAULT 0, P20 DOUBLE DEFAULT 0);

CREATE TABLE Members_tbl (MemNum TEXT COLLATE NOCASE PRIMARY KEY, MemNam TEXT COLLATE NOCASE,
  MemAdd_1 TEXT COLLATE NOCASE, MemAdd_2 TEXT COLLATE NOCASE, MemCity TEXT COLLATE NOCASE, MemState TEXT COLLATE NOCASE,
  MemZip TEXT COLLATE NOCASE, MemPhone TEXT COLLATE NOCASE, MemEmail TEXT COLLATE NOCASE, MemRegNo TEXT COLLATE NOCASE,
  MemPoints DOUBLE DEFAULT 0, MemStartDat DATETIME, MemFeeBal DOUBLE DEFAULT 0, MemAmatNo TEXT COLLATE NOCASE,
  MemMiscID TEXT COLLATE NOCASE, MemBirthday TEXT COLLATE NOCASE);
CREATE TABLE Horses_tbl (MemNumH TEXT COLLATE NOCASE NOT NULL, MemHNam TEXT COLLATE NOCASE NOT NULL,
  PRIMARY KEY (MemNumH, MemHNam));
CREATE TABLE MemPro2Prn_tbl (MemNumPrn TEXT COLLATE NOCASE);

-- Seeds: the one organisation row (version 4.2 = pOrgVer), places 1..20 at zero.
INSERT INTO OrgData_tbl DEFAULT VALUES;
WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 20)
  INSERT INTO Points_tbl (Place) SELECT i FROM n;
INSERT INTO PaySch_tbl (Place) SELECT Place FROM Points_tbl;

-- Stored queries. Age: whole years from MemBirthday, short-date text (M/D/YYYY, or YYYY-MM-DD); NULL if none.
CREATE VIEW MemAgeGrp_Q AS SELECT m.*,
  (SELECT CAST(strftime('%Y', 'now', 'localtime') AS INT) - CAST(substr(b, 1, 4) AS INT)
    - (strftime('%m-%d', 'now', 'localtime') < substr(b, 6)) FROM (SELECT CASE
    WHEN m.MemBirthday GLOB '[0-9]*/[0-9]*/[0-9][0-9][0-9][0-9]' THEN printf('%s-%02d-%02d', substr(m.MemBirthday, -4),
      CAST(m.MemBirthday AS INT), CAST(substr(m.MemBirthday, instr(m.MemBirthday, '/') + 1) AS INT))
    WHEN m.MemBirthday GLOB '[0-9][0-9][0-9][0-9]-[0-9][0-9]-[0-9][0-9]*' THEN substr(m.MemBirthday, 1, 10) END AS b)
  WHERE b IS NOT NULL) AS Age FROM Members_tbl m;
CREATE VIEW MemRos_Q AS SELECT m.MemNum, m.MemNam, m.MemRegNo, m.MemMiscID, m.MemCity, m.MemState, m.MemZip, m.MemPhone,
  m.MemEmail, m.MemPoints, m.MemBirthday, m.MemStartDat, h.MemHNam, (SELECT COUNT(*) FROM Members_tbl) AS MemNumCnt
  FROM Members_tbl m LEFT JOIN Horses_tbl h ON h.MemNumH = m.MemNum ORDER BY m.MemNum, h.MemHNam;
CREATE VIEW MemProf_Q AS SELECT p.MemNumPrn, a.*, h.MemHNam FROM MemPro2Prn_tbl p
  JOIN MemAgeGrp_Q a ON a.MemNum = p.MemNumPrn LEFT JOIN Horses_tbl h ON h.MemNumH = a.MemNum ORDER BY h.MemHNam;
