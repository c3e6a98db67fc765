-- Database.mdb: the tables of School SMS, for the Jet stand-in (stubs/Jet), which keeps them in SQLite.
-- The declared types tell the stand-in the Access field type: DATETIME is Date/Time (kept as
-- 'yyyy-MM-dd HH:mm:ss'), YESNO is Yes/No, INTEGER PRIMARY KEY AUTOINCREMENT is a Counter,
-- OLEOBJECT is an OLE Object (the picture's bytes). Column order matters: the code reads some by index.
CREATE TABLE tblSMSTelNo (TelNo TEXT, Name TEXT, "Group" INTEGER DEFAULT 0, Authorized YESNO DEFAULT 0, SMS2Meny YESNO DEFAULT 0, Email TEXT, Credits INTEGER DEFAULT 0);
CREATE TABLE tblSMSTelNoGroup ("index" INTEGER PRIMARY KEY AUTOINCREMENT, "Group" TEXT);
CREATE TABLE tblSMSRS (TelNo TEXT, SMSRecieve TEXT, SMSSend TEXT);
CREATE TABLE tblSMSdata ("index" INTEGER PRIMARY KEY AUTOINCREMENT, MessageDateTime TEXT, MessageType INTEGER, MessageFromTo TEXT, MessageText TEXT);
CREATE TABLE tblAdminControl (SmsStartText TEXT, "Action" INTEGER);
CREATE TABLE tblUsersControl (SmsStartText TEXT, "Action" INTEGER);
CREATE TABLE tblSMSTimer ("DateTime" DATETIME, PhoneNumber TEXT, SmsText TEXT, SendOriginalText INTEGER);
CREATE TABLE tblPresetSMS (ID INTEGER PRIMARY KEY AUTOINCREMENT, Message TEXT);
CREATE TABLE tblCreditsTrans ("index" INTEGER PRIMARY KEY AUTOINCREMENT, PhoneNumber TEXT, "DateTime" TEXT, Credits INTEGER, Price DOUBLE);
CREATE TABLE tblLogos (ID INTEGER PRIMARY KEY AUTOINCREMENT, Type TEXT, sFilePath TEXT, oPicture OLEOBJECT);
INSERT INTO tblLogos (Type, sFilePath) VALUES ('ReportsLogo', '');
