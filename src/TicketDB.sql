-- TicketDB: the program's database as SQLite (the file keeps the name TicketDB.mdb).
-- Columns follow the typed DataSet's order: the code reads SELECT * by position.
-- Type names carry the Jet type to the OleDb stand-in: BOOLEAN = Yes/No, CURRENCY = Currency,
-- DATETIME = Date/Time (ISO text), INTEGER = Long, SMALLINT = Integer. Text compares without case, as in Jet.
-- Yes/No is never Null (as Jet): a NULL written to it becomes the default, as does a user's NULL status (INACTIVE).
PRAGMA foreign_keys = ON;
CREATE TABLE tblTeacher (lngzTeacherKey INTEGER PRIMARY KEY AUTOINCREMENT, chrTchFirstName VARCHAR(20) COLLATE NOCASE,
  chrTchLastName VARCHAR(20) COLLATE NOCASE, chrRoomNumber VARCHAR(5) COLLATE NOCASE, chrExtension SMALLINT,
  dtmTchCreated DATETIME, dtmTchUpdated DATETIME, stsTchRecStatus VARCHAR(50) COLLATE NOCASE);
CREATE TABLE tblUserLog (lngzLoginKey INTEGER PRIMARY KEY AUTOINCREMENT, chrLogUser VARCHAR(50) COLLATE NOCASE,
  dtmLogin DATETIME, dtmLogout DATETIME);
CREATE TABLE tblValues (ValueKey VARCHAR(20) NOT NULL PRIMARY KEY COLLATE NOCASE, Data VARCHAR(255) COLLATE NOCASE,
  Description VARCHAR(50) COLLATE NOCASE);
CREATE TABLE tblUsers (chrUserName VARCHAR(50) NOT NULL PRIMARY KEY COLLATE NOCASE, chrPassword VARCHAR(50) COLLATE NOCASE,
  blnAdmin BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0, chrStatus VARCHAR(50) NOT NULL ON CONFLICT REPLACE DEFAULT 'INACTIVE' COLLATE NOCASE);
CREATE TABLE tblEvent (lngzEventID INTEGER PRIMARY KEY AUTOINCREMENT, chrEventName VARCHAR(50) COLLATE NOCASE,
  chrEventType VARCHAR(50) COLLATE NOCASE, stsPermissions BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  chrLocation VARCHAR(50) COLLATE NOCASE, dtmEventDate DATETIME, dtmStartTime DATETIME, dtmEndTime DATETIME,
  nbrRequiredStaffing SMALLINT, chrSupervisorID VARCHAR(50) COLLATE NOCASE, chrDescription TEXT COLLATE NOCASE,
  chrNotes TEXT COLLATE NOCASE, curFees1 CURRENCY, curFees2 CURRENCY, curFees3 CURRENCY,
  chrFeel1Label VARCHAR(50) COLLATE NOCASE, chrFees2Label VARCHAR(50) COLLATE NOCASE, chrFees3Label VARCHAR(50) COLLATE NOCASE,
  stsAsStuType BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0, dtmEventCreated DATETIME, dtmEventUpdated DATETIME,
  chrEventSts VARCHAR(10) COLLATE NOCASE, blnSpare1 BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  blnSpare2 BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0);
CREATE TABLE tblStudent (lngzStuKey INTEGER PRIMARY KEY AUTOINCREMENT, chrSchoolYear VARCHAR(10) COLLATE NOCASE,
  nbrBarcode VARCHAR(50) COLLATE NOCASE, chrFirstName VARCHAR(20) COLLATE NOCASE, chrLastName VARCHAR(20) COLLATE NOCASE,
  chrStudentType VARCHAR(15) COLLATE NOCASE, chrGrade VARCHAR(10) COLLATE NOCASE, chrPermission VARCHAR(3) COLLATE NOCASE,
  chrSpare VARCHAR(50) COLLATE NOCASE, dtmStuCreated DATETIME, dtmStuUpdated DATETIME,
  chrRecStatus VARCHAR(10) COLLATE NOCASE, olePicture BLOB);
CREATE INDEX ixStudentYearBarcode ON tblStudent (chrSchoolYear, nbrBarcode);
-- The two relations to tblTransaction, enforced (no cascade): a student or event with tickets stays.
CREATE TABLE tblTransaction (lngzTicketId INTEGER PRIMARY KEY AUTOINCREMENT,
  nbrStudentKey INTEGER REFERENCES tblStudent (lngzStuKey), nbrEventID INTEGER REFERENCES tblEvent (lngzEventID),
  chrItem VARCHAR(50) COLLATE NOCASE, chrFeesLevel VARCHAR(50) COLLATE NOCASE, curAmountPaid CURRENCY,
  chrReceipt VARCHAR(50) COLLATE NOCASE, chrPaymentStatus VARCHAR(50) COLLATE NOCASE,
  chrCheckedIn BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0, dteCheckInTime DATETIME, curRefundAmount CURRENCY,
  chrRefundCode VARCHAR(20) COLLATE NOCASE, dtmRefundDate DATETIME, dtmTxCreated DATETIME, dtmTxUpdated DATETIME,
  chrTxRecSts VARCHAR(10) COLLATE NOCASE, blnTxSpare1 BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  blnTxSpare2 BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0, nbrItems SMALLINT, curItemCost CURRENCY);
CREATE INDEX ixTxEvent ON tblTransaction (nbrEventID, nbrStudentKey);
CREATE INDEX ixTxStudent ON tblTransaction (nbrStudentKey);
CREATE TABLE tblChaperone (ChaperoneKey INTEGER PRIMARY KEY AUTOINCREMENT, nbrEventID INTEGER, chrTeacherName VARCHAR(50) COLLATE NOCASE,
  chrRole VARCHAR(50) COLLATE NOCASE, dtmChCreated DATETIME, dtmChUpdated DATETIME, stsChRecStatus VARCHAR(50) COLLATE NOCASE);
CREATE TABLE tblHelp (HelpKey INTEGER PRIMARY KEY AUTOINCREMENT, Header VARCHAR(50) COLLATE NOCASE, Detail TEXT COLLATE NOCASE);
CREATE TABLE tblCashAC (CashKey INTEGER PRIMARY KEY AUTOINCREMENT, CashEventID INTEGER, EventName VARCHAR(50) COLLATE NOCASE,
  CashDate DATETIME, "$50Bills" SMALLINT, "$20Bills" INTEGER, "$10Bills" INTEGER, "$5Bills" INTEGER, "$2Bills" INTEGER,
  "$1Bills" INTEGER, "$1Coins" INTEGER, "50Cents" INTEGER, "25Cents" INTEGER, "10Cents" INTEGER, "5Cents" INTEGER,
  "1Cents" INTEGER, ChecksNumber INTEGER, ChecksValue CURRENCY, CashTotal CURRENCY, CashUserName VARCHAR(50) COLLATE NOCASE);
-- Saved queries.
CREATE VIEW qryAttendees AS SELECT s.nbrBarcode AS nbrBarcode, s.chrLastName AS chrLastName, s.chrFirstName AS chrFirstName,
  t.curAmountPaid AS curAmountPaid, t.chrPaymentStatus AS chrPaymentStatus, t.dtmTxCreated AS dtmTxCreated,
  t.chrCheckedIn AS chrCheckedIn, t.chrFeesLevel AS chrFeesLevel, t.dteCheckInTime AS dteCheckInTime,
  t.nbrEventID AS nbrEventID, t.curRefundAmount AS curRefundAmount, t.chrRefundCode AS chrRefundCode,
  t.lngzTicketId AS lngzTicketId, t.nbrStudentKey AS nbrStudentKey, t.dtmTxUpdated AS dtmTxUpdated,
  s.chrPermission AS chrPermission, e.chrEventName AS chrEventName, e.dtmEventDate AS dtmEventDate
  FROM (tblTransaction t INNER JOIN tblStudent s ON t.nbrStudentKey = s.lngzStuKey)
  INNER JOIN tblEvent e ON t.nbrEventID = e.lngzEventID;
CREATE VIEW qryGuestList AS SELECT q.nbrBarcode AS nbrBarcode, q.chrLastName AS chrLastName, q.chrFirstName AS chrFirstName,
  q.dteCheckInTime AS dteCheckInTime, q.nbrEventID AS nbrEventID, q.lngzTicketId AS lngzTicketID,
  q.nbrStudentKey AS nbrStudentKey, s.chrSpare AS chrSpare, q.chrEventName AS chrEventName,
  q.dtmEventDate AS dtmEventDate, q.chrFeesLevel AS chrFeesLevel
  FROM qryAttendees q LEFT JOIN tblStudent s ON q.nbrStudentKey = s.lngzStuKey;
CREATE VIEW qryTeacherNames AS SELECT IFNULL(chrTchLastName, '') || ', ' || IFNULL(chrTchFirstName, '') AS Name
  FROM tblTeacher;
INSERT INTO tblUsers (chrUserName, chrPassword, blnAdmin, chrStatus) VALUES ('Admin', 'admin', 1, 'ACTIVE');
