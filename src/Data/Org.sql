-- Organisation file "BELTADOR ns.org" (program folder): organisation data and registration name, members,
-- their horses, the points table and payout schedule, member-report staging. *.hsab backups are copies of it.
-- OrgData_tbl, Points_tbl and PaySch_tbl are copied to and from scheme files (*.hsas) with INSERT ... SELECT *,
-- so they are made by Scheme.sql itself. Types as in Show.sql.

-- The scheme tables and their seed rows (the build runs sqlite3 in src/).
.read Data/Scheme.sql

CREATE TABLE Members_tbl (MemNum TEXT COLLATE NOCASE PRIMARY KEY, MemNam TEXT COLLATE NOCASE,
  MemAdd_1 TEXT COLLATE NOCASE, MemAdd_2 TEXT COLLATE NOCASE, MemCity TEXT COLLATE NOCASE, MemState TEXT COLLATE NOCASE,
  MemZip TEXT COLLATE NOCASE, MemPhone TEXT COLLATE NOCASE, MemEmail TEXT COLLATE NOCASE, MemRegNo TEXT COLLATE NOCASE,
  MemPoints DOUBLE DEFAULT 0, MemStartDat DATETIME, MemFeeBal DOUBLE DEFAULT 0, MemAmatNo TEXT COLLATE NOCASE,
  MemMiscID TEXT COLLATE NOCASE, MemBirthday TEXT COLLATE NOCASE);
CREATE TABLE Horses_tbl (MemNumH TEXT COLLATE NOCASE NOT NULL, MemHNam TEXT COLLATE NOCASE NOT NULL,
  PRIMARY KEY (MemNumH, MemHNam));
CREATE TABLE MemPro2Prn_tbl (MemNumPrn TEXT COLLATE NOCASE);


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
