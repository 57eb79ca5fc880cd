-- Show template "Base ns.dat": File > New copies it to a *.beltador show file.
-- Declared types map in Mono.Data.Sqlite: INT -> Int32, DOUBLE -> Double, CURRENCY -> Decimal,
-- BOOLEAN -> Boolean (0/1; a NULL becomes the default, as Jet Yes/No holds no Null), DATETIME -> DateTime.
-- Text compares without case, as in Jet. Stored queries are views.

CREATE TABLE ShowData_tbl (ShoName TEXT COLLATE NOCASE NOT NULL DEFAULT '',
  ShoCity TEXT COLLATE NOCASE NOT NULL DEFAULT '', ShoState TEXT COLLATE NOCASE NOT NULL DEFAULT '',
  DateOfEvent DATETIME NOT NULL DEFAULT '2009-01-01 00:00:00', TotClassUsed INT NOT NULL DEFAULT 150,
  Version DOUBLE NOT NULL DEFAULT 4.2);
CREATE TABLE Entries_tbl (ShowExhNo TEXT COLLATE NOCASE NOT NULL, ShowExhNam TEXT COLLATE NOCASE, ClassNo INT NOT NULL,
  RegNo TEXT COLLATE NOCASE, HorseName TEXT COLLATE NOCASE, MemberNumber TEXT COLLATE NOCASE, Place INT,
  ExhibitorPhone TEXT COLLATE NOCASE, OwnerName TEXT COLLATE NOCASE, OwnerState TEXT COLLATE NOCASE,
  AmateurNo TEXT COLLATE NOCASE, MiscID TEXT COLLATE NOCASE, Email TEXT COLLATE NOCASE, ShowPoints DOUBLE DEFAULT 0,
  EvntTime TEXT COLLATE NOCASE, ClassPaid BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  PRIMARY KEY (ShowExhNo, ClassNo));
CREATE TABLE Class_tbl (ClassNo INT PRIMARY KEY, ClassName TEXT COLLATE NOCASE NOT NULL DEFAULT 'Blank',
  ClassDiv INT NOT NULL DEFAULT 1, ClassFee CURRENCY NOT NULL DEFAULT 0, ClassMulti DOUBLE NOT NULL DEFAULT 1,
  ClassPayMulti DOUBLE NOT NULL DEFAULT 1, ClassIsTimed BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  ClassEnded BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0);
CREATE TABLE DivNams_tbl (DivID INT PRIMARY KEY, DivNam TEXT COLLATE NOCASE);
CREATE TABLE FeeNams_tbl (FeeID INT PRIMARY KEY, FeeDesc TEXT COLLATE NOCASE, FeeAmt CURRENCY NOT NULL DEFAULT 0);
-- Fees_tbl: FeePaid before FeeID, as Add Grounds Fees adds rows by position (0, 1, exhibitor, not paid).
CREATE TABLE Fees_tbl (FeeRecID INTEGER PRIMARY KEY AUTOINCREMENT, FeeQty INT NOT NULL DEFAULT 1,
  FeeExhNum TEXT COLLATE NOCASE, FeePaid BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0, FeeID INT);
CREATE TABLE Payout_tbl (PYClassNo INT, PYExhNo TEXT COLLATE NOCASE, PYExhNam TEXT COLLATE NOCASE, PYPlace INT,
  PYAmt CURRENCY, PYHorse TEXT COLLATE NOCASE);
CREATE TABLE CanClass_tbl (CanExhNo TEXT COLLATE NOCASE, CanExhNam TEXT COLLATE NOCASE, CanClassNo INT,
  CanClassPaid BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0, CanWhen DATETIME,
  CanNew BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0);
CREATE TABLE MultiSelect_tbl (Class_No INT PRIMARY KEY, Selected BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  OtherExhNa BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0);
CREATE TABLE BadPoints_tbl (BdClass_No INT PRIMARY KEY, BdSelected BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0);
CREATE TABLE MOS_tbl (MOSPlace INT PRIMARY KEY, MOS1 TEXT COLLATE NOCASE, MOS2 TEXT COLLATE NOCASE,
  MOS3 TEXT COLLATE NOCASE);
CREATE TABLE MOSsort (ExhNumb TEXT COLLATE NOCASE, Rnk1 INT, Rnk2 INT, Rnk3 INT);
CREATE TABLE MosRsltHist_tbl (MosRsltClass INT, MosRsltExhNo TEXT COLLATE NOCASE, Jud1 INT, Jud2 INT, Jud3 INT);
CREATE TABLE MosRslt2Prnt_tbl (PrintClassM INT);
CREATE TABLE Cls2PayOut_tbl (PrintClassPY INT);
CREATE TABLE ScrSht2Prnt_tbl (PrintClass INT);
CREATE TABLE Exh2Prnt_tbl (S_ExhNo TEXT COLLATE NOCASE, S_ExhNam TEXT COLLATE NOCASE);
CREATE TABLE Exh2PrntCnt_tbl (S_ExhNo TEXT COLLATE NOCASE);
CREATE TABLE InvRpt_tbl (InvType TEXT COLLATE NOCASE, InvQty INT, InvDesc1 TEXT COLLATE NOCASE,
  InvDesc2 TEXT COLLATE NOCASE, InvAmt CURRENCY, InvExhNum TEXT COLLATE NOCASE, InvExhNam TEXT COLLATE NOCASE,
  InvPaid TEXT COLLATE NOCASE, InvTime TEXT COLLATE NOCASE, InvRecID INTEGER PRIMARY KEY AUTOINCREMENT);
CREATE TABLE DivRwNumb_tbl (DivID_A INT, ShowExhNo_A TEXT COLLATE NOCASE, SumOfShowPoints_A DOUBLE,
  DivNam_A TEXT COLLATE NOCASE, ShowOwnNam_A TEXT COLLATE NOCASE, DivMemNo_A TEXT COLLATE NOCASE);

-- Seeds: one show row, 150 classes (with their multi-select and custom-points flags), 30 divisions,
-- 15 grounds fees (the fee grid shows 15 rows, no scroll bar), 20 MOS places.
INSERT INTO ShowData_tbl DEFAULT VALUES;
WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 150)
  INSERT INTO Class_tbl (ClassNo) SELECT i FROM n;
INSERT INTO MultiSelect_tbl (Class_No) SELECT ClassNo FROM Class_tbl;
INSERT INTO BadPoints_tbl (BdClass_No) SELECT ClassNo FROM Class_tbl;
INSERT INTO DivNams_tbl SELECT ClassNo, 'Division ' || ClassNo FROM Class_tbl WHERE ClassNo <= 30;
INSERT INTO FeeNams_tbl (FeeID, FeeDesc) SELECT ClassNo, 'Fee ' || ClassNo FROM Class_tbl WHERE ClassNo <= 15;
INSERT INTO MOS_tbl (MOSPlace) SELECT ClassNo FROM Class_tbl WHERE ClassNo <= 20;

-- Stored queries. Sums and products of CURRENCY columns are CAST to REAL, so every row of a
-- result gives the same .NET type (Double) whether the amounts are whole or not.
CREATE VIEW ClassList_Q AS SELECT c.ClassNo, c.ClassName, c.ClassDiv, c.ClassFee, c.ClassIsTimed, c.ClassEnded,
  COUNT(e.ShowExhNo) AS ClasExhCnt FROM Class_tbl c LEFT JOIN Entries_tbl e ON e.ClassNo = c.ClassNo
  GROUP BY c.ClassNo ORDER BY c.ClassNo;
CREATE VIEW EndClass_Q AS SELECT c.ClassNo, c.ClassIsTimed FROM Class_tbl c
  WHERE c.ClassEnded = 0 AND EXISTS (SELECT 1 FROM Entries_tbl e WHERE e.ClassNo = c.ClassNo) ORDER BY c.ClassNo;
CREATE VIEW Del_Q AS SELECT e.* FROM Entries_tbl e JOIN Class_tbl c ON c.ClassNo = e.ClassNo WHERE c.ClassEnded = 0;
CREATE VIEW DistcntEntries_Q AS SELECT DISTINCT ShowExhNo FROM Entries_tbl;
CREATE VIEW ClasFees_Q AS SELECT e.ShowExhNo, e.ShowExhNam, e.ClassNo, c.ClassName, e.HorseName, c.ClassFee, e.ClassPaid
  FROM Entries_tbl e JOIN Class_tbl c ON c.ClassNo = e.ClassNo ORDER BY e.ClassNo;
-- ExhFees_Q: one row per charge (FeeRecID), the four columns the Checkout grid shows first.
CREATE VIEW ExhFees_Q AS SELECT f.FeeQty, n.FeeDesc, n.FeeAmt, CAST(f.FeeQty * n.FeeAmt AS REAL) AS Sub,
  f.FeePaid, f.FeeExhNum, f.FeeID, f.FeeRecID
  FROM Fees_tbl f JOIN FeeNams_tbl n ON n.FeeID = f.FeeID ORDER BY f.FeeExhNum, f.FeeID;
-- An exhibitor's payouts, plus the classes not yet ended (Checkout flags those).
CREATE VIEW ExhChkoutPay_Q AS SELECT e.ShowExhNo, e.ShowExhNam, e.ClassNo, p.PYPlace, p.PYAmt, c.ClassEnded, e.EvntTime
  FROM Entries_tbl e JOIN Class_tbl c ON c.ClassNo = e.ClassNo
  LEFT JOIN Payout_tbl p ON p.PYClassNo = e.ClassNo AND p.PYExhNo = e.ShowExhNo
  WHERE p.PYClassNo IS NOT NULL OR c.ClassEnded = 0;
CREATE VIEW FeeOrphans_Q AS SELECT DISTINCT f.FeeExhNum, e.ShowExhNo FROM Fees_tbl f
  LEFT JOIN Entries_tbl e ON e.ShowExhNo = f.FeeExhNum;
CREATE VIEW InvRpt_Q AS SELECT i.InvType, i.InvQty, i.InvDesc1, i.InvDesc2, i.InvAmt,
  CAST(i.InvQty * i.InvAmt AS REAL) AS RowSub, i.InvPaid, i.InvTime, i.InvExhNum, i.InvExhNam, g.SumOfExtended,
  t.Sheettot, i.InvRecID FROM InvRpt_tbl i
  JOIN (SELECT InvType, CAST(SUM(InvQty * InvAmt) AS REAL) AS SumOfExtended FROM InvRpt_tbl GROUP BY InvType) g
  ON g.InvType = i.InvType
  CROSS JOIN (SELECT CAST(SUM(InvQty * InvAmt) AS REAL) AS Sheettot FROM InvRpt_tbl) t
  ORDER BY i.InvType, length(i.InvDesc1), i.InvDesc1, length(i.InvExhNum), i.InvExhNum;
CREATE VIEW PayOut_Q AS SELECT p.PYClassNo, c.ClassName, p.PYPlace, p.PYExhNo, p.PYExhNam, p.PYHorse, p.PYAmt,
  t.PYClassNoTot, t.PYClassNoCnt FROM Payout_tbl p JOIN Class_tbl c ON c.ClassNo = p.PYClassNo
  JOIN (SELECT PYClassNo, CAST(SUM(PYAmt) AS REAL) AS PYClassNoTot, COUNT(*) AS PYClassNoCnt FROM Payout_tbl
  GROUP BY PYClassNo) t
  ON t.PYClassNo = p.PYClassNo;
-- CanGrpSum: the exhibitor's refund, the fees of the cancelled classes already paid.
CREATE VIEW CanClass_Q AS SELECT k.CanExhNo, k.CanExhNam, k.CanClassNo, k.CanClassPaid, k.CanWhen, k.CanNew, c.ClassFee,
  (SELECT CAST(SUM(c2.ClassFee) AS REAL) FROM CanClass_tbl k2 JOIN Class_tbl c2 ON c2.ClassNo = k2.CanClassNo
   WHERE k2.CanExhNo = k.CanExhNo AND k2.CanClassPaid = 1) AS CanGrpSum
  FROM CanClass_tbl k JOIN Class_tbl c ON c.ClassNo = k.CanClassNo;
CREATE VIEW ScrSht2Prnt_Q AS SELECT e.ClassNo, c.ClassName, e.ShowExhNo, e.HorseName, e.ShowExhNam, e.OwnerName,
  e.OwnerState, e.AmateurNo, e.RegNo FROM ScrSht2Prnt_tbl s JOIN Entries_tbl e ON e.ClassNo = s.PrintClass
  JOIN Class_tbl c ON c.ClassNo = e.ClassNo;
CREATE VIEW MosReslts2Prnt_Q AS SELECT m.PrintClassM, e.ClassNo, c.ClassName, c.ClassDiv, e.ShowExhNo, e.HorseName,
  e.ShowExhNam, e.OwnerName, e.OwnerState, e.AmateurNo, e.RegNo, e.MemberNumber, e.Place FROM MosRslt2Prnt_tbl m
  JOIN Entries_tbl e ON e.ClassNo = m.PrintClassM JOIN Class_tbl c ON c.ClassNo = e.ClassNo;
CREATE VIEW Exh2Prnt_Q AS SELECT e.ShowExhNo, e.ShowExhNam, e.MemberNumber, e.RegNo, e.OwnerName, e.OwnerState,
  e.AmateurNo, e.MiscID, e.Email, e.ClassNo, l.ClassName, e.HorseName, e.Place, e.ShowPoints, e.EvntTime, l.ClasExhCnt
  FROM Exh2Prnt_tbl x JOIN Entries_tbl e ON e.ShowExhNo = x.S_ExhNo AND e.ShowExhNam = x.S_ExhNam
  JOIN ClassList_Q l ON l.ClassNo = e.ClassNo ORDER BY e.ClassNo;
CREATE VIEW ShoCallOut_Q AS SELECT ClassNo, Place, ShowExhNo, HorseName, ShowExhNam, EvntTime, MemberNumber, ShowPoints
  FROM Entries_tbl WHERE Place > 0;
CREATE VIEW DivCallOut_Q AS SELECT c.ClassDiv, e.ClassNo, e.Place, e.EvntTime, e.ShowExhNo, e.HorseName, e.ShowExhNam,
  e.MemberNumber, e.ShowPoints, (SELECT COUNT(DISTINCT e2.ShowExhNo) FROM Entries_tbl e2 JOIN Class_tbl c2
  ON c2.ClassNo = e2.ClassNo WHERE c2.ClassDiv = c.ClassDiv) AS CountOfShowExhNo
  FROM Entries_tbl e JOIN Class_tbl c ON c.ClassNo = e.ClassNo WHERE e.Place > 0;
CREATE VIEW DivRptPre_Q AS SELECT d.DivID, d.DivNam, e.ShowExhNo, SUM(e.ShowPoints) AS SumOfShowPoints
  FROM Entries_tbl e JOIN Class_tbl c ON c.ClassNo = e.ClassNo JOIN DivNams_tbl d ON d.DivID = c.ClassDiv
  GROUP BY d.DivID, e.ShowExhNo HAVING SUM(e.ShowPoints) > 0 ORDER BY d.DivID, e.ShowExhNo;
CREATE VIEW DivRpt_Final_Q AS SELECT r.DivID_A, r.DivNam_A, r.SumOfShowPoints_A, r.ShowExhNo_A, r.ShowOwnNam_A,
  r.DivMemNo_A, (SELECT COUNT(r2.ShowExhNo_A) FROM DivRwNumb_tbl r2 WHERE r2.DivID_A = r.DivID_A) AS CountOfShowExhNo
  FROM DivRwNumb_tbl r;
CREATE VIEW BadDivRptFinal_Q AS SELECT e.ShowExhNo, e.OwnerName, e.MemberNumber, SUM(e.ShowPoints) AS SumOfShowPoints,
  (SELECT COUNT(DISTINCT e2.ShowExhNo) FROM Entries_tbl e2 JOIN BadPoints_tbl b2 ON b2.BdClass_No = e2.ClassNo
   WHERE b2.BdSelected = 1) AS CountOfShowExhNo
  FROM Entries_tbl e JOIN BadPoints_tbl b ON b.BdClass_No = e.ClassNo WHERE b.BdSelected = 1
  GROUP BY e.ShowExhNo, e.OwnerName, e.MemberNumber;
-- End-of-show totals: one row always. Sales = class fees of all entries + grounds fees.
CREATE VIEW EOS_stat_Q AS SELECT h.CountOfHorseName, s.SumOfExtSales, p.SumOfPYAmt,
  s.SumOfExtSales - IFNULL(p.SumOfPYAmt, 0) AS Bal
  FROM (SELECT COUNT(DISTINCT HorseName) AS CountOfHorseName FROM Entries_tbl) h,
  (SELECT IFNULL((SELECT SUM(c.ClassFee) FROM Entries_tbl e JOIN Class_tbl c ON c.ClassNo = e.ClassNo), 0)
   + IFNULL((SELECT SUM(f.FeeQty * n.FeeAmt) FROM Fees_tbl f JOIN FeeNams_tbl n ON n.FeeID = f.FeeID), 0)
   AS SumOfExtSales) s,
  (SELECT SUM(PYAmt) AS SumOfPYAmt FROM Payout_tbl) p;
CREATE VIEW EOS_B_Q AS SELECT ClassNo, ClassName, ClasExhCnt FROM ClassList_Q WHERE ClasExhCnt > 0
  ORDER BY ClasExhCnt DESC, ClassNo;
CREATE VIEW EOS_C_Q AS SELECT ShowExhNo, ShowExhNam, SUM(ShowPoints) AS SumOfShowPoints FROM Entries_tbl
  GROUP BY ShowExhNo, ShowExhNam ORDER BY SumOfShowPoints DESC, ShowExhNo;
CREATE VIEW EOS_Detal_Q AS SELECT e.ClassNo, l.ClassName, l.ClassDiv, e.ShowExhNo, e.ShowExhNam, e.HorseName,
  e.MemberNumber, e.EvntTime, e.Place, e.ShowPoints, l.ClasExhCnt FROM Entries_tbl e
  JOIN ClassList_Q l ON l.ClassNo = e.ClassNo WHERE e.Place > 0;
-- Export: 17 columns read by position.
CREATE VIEW ShoExport_Q AS SELECT c.ClassDiv, e.ClassNo, c.ClassName, e.ShowExhNo, e.ShowExhNam, e.HorseName, e.Place,
  e.ShowPoints, e.RegNo, e.MemberNumber, e.ExhibitorPhone, e.OwnerName, e.OwnerState, e.AmateurNo, e.MiscID, e.Email,
  e.EvntTime FROM Entries_tbl e JOIN Class_tbl c ON c.ClassNo = e.ClassNo ORDER BY c.ClassDiv, e.ClassNo, e.Place;
