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
-- Help topics: HelpKey is the topic each Help button asks for (moduleHelp.ShowTopicID).
INSERT INTO tblHelp (HelpKey, Header, Detail) VALUES (1, 'Admin: User Accounts',
  'Lists the users who may log in to Tickets. Pick a user in the list; you may change the user name or password there, and tick Admin. for a user who may use Admin and Users.' || char(13, 10, 13, 10) ||
  'Make Inactive stops the user from logging in; Make Active (or Enable) lets the user in again. The Admin account cannot be made inactive: change its password instead.' || char(13, 10, 13, 10) ||
  'Save and Exit keeps the changes. New users are added with Users on the main menu.');
INSERT INTO tblHelp (HelpKey, Header, Detail) VALUES (2, 'Admin: User Log',
  'Lists every login to Tickets, newest first: the user name, when the user logged in and, once the user left with Exit on the main menu, when the user logged out.' || char(13, 10, 13, 10) ||
  'The log is for reading only.');
INSERT INTO tblHelp (HelpKey, Header, Detail) VALUES (3, 'Admin: System Values',
  'School Name is shown at the top of the screens. The month under it is the month the school year starts: an event in that month or later belongs to that year''s school year, an earlier one to the year before. Sounds On/Off turns the sounds on or off. Save and Exit keeps these changes.' || char(13, 10, 13, 10) ||
  'Database location shows the database in use; Database lets you choose another Tickets database (.mdb file).' || char(13, 10, 13, 10) ||
  'The registration number, the name the program is licensed to and the Mac address are shown for reading only.');
INSERT INTO tblHelp (HelpKey, Header, Detail) VALUES (4, 'Admin: Upload Student Names',
  'Loads students from a .csv file: one student per line, the values separated by commas.' || char(13, 10, 13, 10) ||
  '1. Tick the box if the first line of the file holds column names.' || char(13, 10) ||
  '2. Click Locate my data and choose the file. The first student''s values appear.' || char(13, 10) ||
  '3. Check that each value stands next to its column name (Last Name, First Name, Student ID, Grade); change the names where not.' || char(13, 10) ||
  '4. Click Upload Students.' || char(13, 10, 13, 10) ||
  'New students are added to the current school year as STUDENT, permission YES, ACTIVE. Students already there are counted as duplicates. The demo loads at most 25 students.' || char(13, 10, 13, 10) ||
  'Delete all Students? removes every student of the current school year, after you confirm; it cannot while some of them have tickets.');
INSERT INTO tblHelp (HelpKey, Header, Detail) VALUES (5, 'Admin: Student Pictures',
  'Tick "Do you wish to use pictures?" to show student pictures on the Students, Ticketing and Check-In screens.' || char(13, 10, 13, 10) ||
  'Locate Pictures copies a folder of .jpg pictures into the Pictures folder of the current school year; the folder in use is shown below it.' || char(13, 10, 13, 10) ||
  'Tick the match box when each picture file is named exactly by the student ID, for example 123456.jpg. Otherwise the first picture whose name holds the student ID is shown.');
INSERT INTO tblHelp (HelpKey, Header, Detail) VALUES (6, 'Admin: Update Students',
  'Changes many students of the current school year at once.' || char(13, 10, 13, 10) ||
  'Reset ALL Permissions or Reset ALL Student Types: choose the action, select the value and click Submit. Every student of the year gets that value.' || char(13, 10, 13, 10) ||
  'Upload Permissions or Student Types from a file: choose the action and select the value. Click Locate Student data and choose a .csv file with the student ID first on each line (no line of column names). Check the first ID shown, tick "Does your data look OK?" and click Submit. Each student in the file gets the value.');
INSERT INTO tblHelp (HelpKey, Header, Detail) VALUES (7, 'Admin: Data Management',
  'Removes the data of an event that is over.' || char(13, 10, 13, 10) ||
  'Select the event in the list and a delete option: Delete Event and all Transactions, or Delete Transactions only (the event stays). Click Delete and confirm. The data is first written to a text file in the Deletions folder.' || char(13, 10, 13, 10) ||
  'For a TA event with no fees a third option, Clear Check-in Date from Transactions, marks every ticket as not checked in; the button then reads Update.');
INSERT INTO tblHelp (HelpKey, Header, Detail) VALUES (8, 'Admin: Pre-load Event',
  'Gives a paid ticket for an event to each student in a .csv file, the student ID first on each line.' || char(13, 10, 13, 10) ||
  'Select the event in the list. Tick the box if the first line of the file holds column names. Click Locate Students and choose the file; the first student ID appears. Click Upload Students.' || char(13, 10, 13, 10) ||
  'Each student gets one ticket, at the price for the student type. An ID not on file is added as PLEASE EDIT and listed in a Missing Student IDs file on the Desktop: correct those students on the Students screen.' || char(13, 10, 13, 10) ||
  'Attendance shows the event''s attendee list.');
INSERT INTO tblHelp (HelpKey, Header, Detail) VALUES (10, 'Main Menu',
  'Choose an event in the list, then what to do for it: Ticketing sells tickets, Check-In admits people at the door, Attendees lists the attendees, Chaperones lists the staff at the event and Reports shows a report.' || char(13, 10, 13, 10) ||
  'An administrator adds an event with New Event: fill in its row (name, type, date, the three prices and their labels, and the Permission, Price by Type, Pre-register and Guests boxes), then click Save Events. The type decides how Check-In works (see its Help).' || char(13, 10, 13, 10) ||
  'Students opens the student list and Add Student adds one student. Admin and Users are for administrators. Exit logs you out and closes Tickets.');
INSERT INTO tblHelp (HelpKey, Header, Detail) VALUES (11, 'Students',
  'Lists the students of the school year shown under YEAR; choose another year to see it. Show Inactive and Show Active switch between the active and the inactive students.' || char(13, 10, 13, 10) ||
  'In the list you may change a first or last name. Pick a student: Type switches the student type between STUDENT, ASB and OTHER; Permission switches between YES and NO; Make Inactive or Make Active changes the status.' || char(13, 10, 13, 10) ||
  'To find a student, choose Student ID, Last Name or First Name at FIND, type the first letters and press Enter. Show all clears the search.' || char(13, 10, 13, 10) ||
  'Save and Exit writes the changes and returns to the menu; Back returns without saving. Add Student saves and opens Add Student. Mass Updates (administrators) opens Admin''s Update Students.');
INSERT INTO tblHelp (HelpKey, Header, Detail) VALUES (12, 'Registration',
  'Type your name and your school''s name; both are needed. Demo Mode (or Continue) starts Tickets in the demo, which runs for 30 days from installation and takes at most 25 students. The top line shows the days left.' || char(13, 10, 13, 10) ||
  'To register, type the Registration Number from your purchase email in the four boxes (or paste the whole number, with its hyphens, into the first box) and click Register. Registering needs a connection to the Internet.' || char(13, 10, 13, 10) ||
  'With a Purchase Order, type the Authorization Code you receive in the last box and click Register.' || char(13, 10, 13, 10) ||
  'Purchase opens the web page where Tickets is sold. Cancel closes Tickets.');
INSERT INTO tblHelp (HelpKey, Header, Detail) VALUES (14, 'Report Parameters',
  'Choose the report at Select. For an in/out (IO) event the report is Attendees by Time.' || char(13, 10, 13, 10) ||
  'Pick the From and To dates: the report holds the tickets made from the first day to the last. Description is printed on the report; type your own if you wish.' || char(13, 10, 13, 10) ||
  'OK shows the report for the chosen event. Cancel closes the window with no report.');
INSERT INTO tblHelp (HelpKey, Header, Detail) VALUES (24, 'Ticketing',
  'Sells tickets for the event named at the top. Scan or type the student ID in the barcode box and press Enter. An ID not on file opens Add Student. An inactive student, a student without permission (when the event needs it) or a student who has already paid is refused with a red message.' || char(13, 10, 13, 10) ||
  'When the event is priced by student type and takes no guests, the price is chosen for you. Otherwise click the price that applies. Then check the name and amount, take the money and click OK (Print also prints a receipt).' || char(13, 10, 13, 10) ||
  'When the event takes guests: Guest ID makes an ID for a guest who has none; type the guest''s name. At GUEST OF scan the ID of the student who invited the guest and press Enter, then click the price.' || char(13, 10, 13, 10) ||
  'Attendees lists the tickets sold. Back returns to the menu (to Check-In after Ticket and Go).');
INSERT INTO tblHelp (HelpKey, Header, Detail) VALUES (25, 'Check-In',
  'Admits people at the door for the event shown. Scan or type the student ID at BARCODE and press Enter. A blue message admits the student; a red one tells why not (no ticket, refunded, already checked in, no permission, not found, inactive, did not pay, not pre-registered).' || char(13, 10, 13, 10) ||
  'TA events admit students who have a ticket, or whose price is zero. T and A events admit each active student once. IO events check a student in at the first scan and out at the next (green message), keeping the minutes between.' || char(13, 10, 13, 10) ||
  'For A and IO events a student not on file can be added on the spot. Ticket and Go (TA events) sells a ticket at the door and checks it in at once.' || char(13, 10, 13, 10) ||
  'VIEW Attendees lists who came. BACK returns to the menu.');
