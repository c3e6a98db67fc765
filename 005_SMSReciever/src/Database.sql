-- Database.mdb: the tables of School SMS, for the Jet stand-in (stubs/Jet), which keeps them in SQLite.
-- The declared types tell the stand-in the Access field type: DATETIME is Date/Time (kept as
-- 'yyyy-MM-dd HH:mm:ss'), YESNO is Yes/No, INTEGER PRIMARY KEY AUTOINCREMENT is a Counter,
-- OLEOBJECT is an OLE Object (the picture's bytes). Column order matters: the code reads some by index.
-- Text compares without regard to case (COLLATE NOCASE), as in Jet.
CREATE TABLE tblSMSTelNo (TelNo TEXT COLLATE NOCASE PRIMARY KEY, Name TEXT COLLATE NOCASE, "Group" INTEGER DEFAULT 0, Authorized YESNO DEFAULT 0, SMS2Meny YESNO DEFAULT 0, Email TEXT COLLATE NOCASE, Credits INTEGER DEFAULT 0);
CREATE TABLE tblSMSTelNoGroup ("index" INTEGER PRIMARY KEY AUTOINCREMENT, "Group" TEXT COLLATE NOCASE);
CREATE TABLE tblSMSRS (TelNo TEXT COLLATE NOCASE, SMSRecieve TEXT COLLATE NOCASE, SMSSend TEXT COLLATE NOCASE);
CREATE TABLE tblSMSdata ("index" INTEGER PRIMARY KEY AUTOINCREMENT, MessageDateTime TEXT COLLATE NOCASE, MessageType INTEGER, MessageFromTo TEXT COLLATE NOCASE, MessageText TEXT COLLATE NOCASE);
CREATE TABLE tblAdminControl (SmsStartText TEXT COLLATE NOCASE, "Action" INTEGER);
CREATE TABLE tblUsersControl (SmsStartText TEXT COLLATE NOCASE, "Action" INTEGER);
CREATE TABLE tblSMSTimer ("DateTime" DATETIME, PhoneNumber TEXT COLLATE NOCASE, SmsText TEXT COLLATE NOCASE, SendOriginalText INTEGER);
CREATE TABLE tblPresetSMS (ID INTEGER PRIMARY KEY AUTOINCREMENT, Message TEXT COLLATE NOCASE);
CREATE TABLE tblCreditsTrans ("index" INTEGER PRIMARY KEY AUTOINCREMENT, PhoneNumber TEXT COLLATE NOCASE, "DateTime" TEXT COLLATE NOCASE, Credits INTEGER, Price DOUBLE);
CREATE TABLE tblLogos (ID INTEGER PRIMARY KEY AUTOINCREMENT, Type TEXT COLLATE NOCASE, sFilePath TEXT COLLATE NOCASE, oPicture OLEOBJECT);
-- The reports' logo starts as a blank placeholder picture (a 1x1 white bitmap) until the user chooses one.
INSERT INTO tblLogos (Type, sFilePath, oPicture) VALUES ('ReportsLogo', '', X'424D3A0000000000000036000000280000000100000001000000010018000000000004000000130B0000130B00000000000000000000FFFFFF00');
