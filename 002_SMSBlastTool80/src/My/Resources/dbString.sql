CREATE TABLE config (sysID int NOT NULL PRIMARY KEY, UniqueCode text COLLATE NOCASE, cUniqueCode text COLLATE NOCASE,
 WebUserName text COLLATE NOCASE, WebPassword text COLLATE NOCASE, SenderName text COLLATE NOCASE, FixIt int DEFAULT 0,
 ServiceType text COLLATE NOCASE, Birthday int DEFAULT 0, AutoRemember int DEFAULT 0, VersionNumber int DEFAULT 4,
 SystemNewVersion int NOT NULL DEFAULT 0, ZipCode text COLLATE NOCASE, BlastOnce int NOT NULL DEFAULT 98,
 MobileMaxDigit int NOT NULL DEFAULT 11, AbnormalMobileDigit int NOT NULL DEFAULT 15,
 rMobileContacts text COLLATE NOCASE, rCompanyName text COLLATE NOCASE, rCompanyEmail text COLLATE NOCASE,
 rCompanyWebSite text COLLATE NOCASE, rCompanyAddress text COLLATE NOCASE, raccountName text COLLATE NOCASE,
 raccountNumber text COLLATE NOCASE, rbankBranch text COLLATE NOCASE, rbankName text COLLATE NOCASE, rMessage text COLLATE NOCASE,
 rqty text COLLATE NOCASE, ramt text COLLATE NOCASE, CurName text COLLATE NOCASE, ShowReseller int DEFAULT 0,
 AutomAticUpload int DEFAULT 0, ResellerPackage text COLLATE NOCASE, IsReseller text COLLATE NOCASE,
 FetchTaskSecond int DEFAULT 30, FetchSchedule int DEFAULT 120, FTPLANAddress text COLLATE NOCASE,
 FTPLANUsername text COLLATE NOCASE, FTPLANPassword text COLLATE NOCASE, SMTPAddress text COLLATE NOCASE,
 SMTPUsername text COLLATE NOCASE, SMTPPassword text COLLATE NOCASE, SMTPEmail text COLLATE NOCASE,
 IsRWantRInterface int DEFAULT 0, AutoBackUpFreqHour int DEFAULT 2, AutoBackup int DEFAULT 0,
 BackupFolder text COLLATE NOCASE, MailRetryTime int DEFAULT 8, AutoGrantAccess int DEFAULT 0,
 RegisteredCompanyName text COLLATE NOCASE, BackUpWeekday int DEFAULT 2, enableTwowaymessaging int DEFAULT 0,
 enableSMSMessage int DEFAULT 0, AutoUpdate int DEFAULT 0, emailBlastSupport int DEFAULT 0,
 emailReadSupport int DEFAULT 0, DisplayMsg text COLLATE NOCASE, freeze text COLLATE NOCASE, serverpath text COLLATE NOCASE,
 smsParty text COLLATE NOCASE, ActivationCode text COLLATE NOCASE, BaseSMS text COLLATE NOCASE, SMSQuery text COLLATE NOCASE,
 SMTPSysCode text COLLATE NOCASE, SMPPSysCode text COLLATE NOCASE, QtyBase text COLLATE NOCASE, DownLoadRange text COLLATE NOCASE,
 conversionStatus int DEFAULT 0)
GO
CREATE TABLE applicationgroup (sysID int NOT NULL PRIMARY KEY, GroupName text COLLATE NOCASE, RecordStatus int DEFAULT 0,
 DateCreated text, UserID int, SystemAdministrator int DEFAULT 0, ReportRight int DEFAULT 0,
 UpdateRight int DEFAULT 0, DeleteRight int DEFAULT 0, SaveRight int DEFAULT 0, CodeConfigRight int DEFAULT 0,
 MobileGenRight int DEFAULT 0, MobileExtractRight int DEFAULT 0, OpinionPollRight int DEFAULT 0,
 ComplaintRight int DEFAULT 0, RegisterRight int DEFAULT 0, AuditRight int DEFAULT 0)
GO
CREATE TABLE applicationusers (sysID int NOT NULL PRIMARY KEY, UserName text COLLATE NOCASE, UserPassword text COLLATE NOCASE,
 StaffNames text COLLATE NOCASE, Designation text COLLATE NOCASE, Address text COLLATE NOCASE, Mobile text COLLATE NOCASE, Email text COLLATE NOCASE,
 GroupID int, UserID int, RecordStatus int DEFAULT 0, SMSRight int DEFAULT 0, EmailRight int DEFAULT 0,
 Export2ExcelRight int DEFAULT 0, AutoSwitchTime int DEFAULT 0, QtySms int DEFAULT 0, QtySent int NOT NULL DEFAULT 0,
 Frequency text COLLATE NOCASE, MaxQty int DEFAULT 0, LimitedQty int DEFAULT 0, NoAutoRefill int DEFAULT 0, StartDate text)
GO
CREATE TABLE addressgroup (sysID INTEGER PRIMARY KEY, TransCode text COLLATE NOCASE NOT NULL UNIQUE,
 GroupName text COLLATE NOCASE, IsPublic int DEFAULT 0, UserID int, IsGenerated int DEFAULT 0, uploadstatus int DEFAULT 0)
GO
CREATE TABLE addressbook (sysID INTEGER PRIMARY KEY, TransCode text COLLATE NOCASE, Surname text COLLATE NOCASE,
 Othernames text COLLATE NOCASE, Mobile text COLLATE NOCASE, DOB text, EmailAddress text COLLATE NOCASE, GeneralNote text COLLATE NOCASE,
 GroupID text COLLATE NOCASE, UserID int, GName text COLLATE NOCASE, Status int DEFAULT 0)
GO
CREATE TABLE draft (sysID text COLLATE NOCASE NOT NULL PRIMARY KEY, GSM text COLLATE NOCASE, SenderName text COLLATE NOCASE,
 MessageBody text COLLATE NOCASE, DateSaved text, TimeSave text, Status text COLLATE NOCASE, ReportLocation text COLLATE NOCASE,
 UserID int, portName text COLLATE NOCASE, msgType text COLLATE NOCASE, TransCode text COLLATE NOCASE, GTransCode text COLLATE NOCASE,
 SendAttempt int DEFAULT 0)
GO
CREATE TABLE audit (sysID INTEGER PRIMARY KEY, Activity text COLLATE NOCASE, DateRecorded text,
 TimeRecorded text, UserID int, SystemName text COLLATE NOCASE)
GO
CREATE TABLE errortable (sysID INTEGER PRIMARY KEY, ErrorMsg text COLLATE NOCASE, DateExposed text,
 Host_Form text COLLATE NOCASE, OperatorID int, SystemName text COLLATE NOCASE)
GO
CREATE TABLE uploadtable (sysID INTEGER PRIMARY KEY, TableName text COLLATE NOCASE, DbType int,
 dbUID text COLLATE NOCASE, ExtraSQL text COLLATE NOCASE, TrialTime int NOT NULL DEFAULT 0)
GO
CREATE TABLE intbound (sysID INTEGER PRIMARY KEY, Message text COLLATE NOCASE, Mobile text COLLATE NOCASE,
 transCode text COLLATE NOCASE, DateSent text, TimeSent text, executed int NOT NULL DEFAULT 0,
 trialTimes int NOT NULL DEFAULT 0, CodeName text COLLATE NOCASE DEFAULT '', ComplaintMsg text COLLATE NOCASE DEFAULT '')
GO
CREATE TABLE intboundtemp (sysID INTEGER PRIMARY KEY, Message text COLLATE NOCASE, Mobile text COLLATE NOCASE,
 transCode text COLLATE NOCASE, DateSent text, TimeSent text, executed int DEFAULT 0,
 CodeName text COLLATE NOCASE DEFAULT '', ComplaintMsg text COLLATE NOCASE DEFAULT '')
GO
CREATE TABLE register (sysID INTEGER PRIMARY KEY, mobileNumber text COLLATE NOCASE, FirstPart text COLLATE NOCASE,
 secondPart text COLLATE NOCASE, thirdPart text COLLATE NOCASE, dateCreated text, timeCreated text, codeName text COLLATE NOCASE)
GO
CREATE TABLE codeconfig (sysID INTEGER PRIMARY KEY, codeName text COLLATE NOCASE, codeRealName text COLLATE NOCASE,
 codeType text COLLATE NOCASE, codeDescription text COLLATE NOCASE, codeGroup text COLLATE NOCASE, codeStatus int DEFAULT 0,
 codePassword text COLLATE NOCASE, autoReply int DEFAULT 0, autoReplyMessage text COLLATE NOCASE, replyMode text COLLATE NOCASE,
 codeSeperator text COLLATE NOCASE, codeNotFoundReply int DEFAULT 0, codeNotFoundMsg text COLLATE NOCASE, helpmsg text COLLATE NOCASE,
 reformatInbound int DEFAULT 0, uniqueMobile int DEFAULT 0, connectionString text COLLATE NOCASE, commandText text COLLATE NOCASE,
 dbType text COLLATE NOCASE, firstField text COLLATE NOCASE, secondField text COLLATE NOCASE, thirdField text COLLATE NOCASE,
 firstfieldType int DEFAULT 0, secondFieldType int DEFAULT 0, thirdFieldType int DEFAULT 0,
 firstPart text COLLATE NOCASE, secondPart text COLLATE NOCASE, thirdPart text COLLATE NOCASE)
GO
CREATE TABLE gsmports (sysID INTEGER PRIMARY KEY, portname text COLLATE NOCASE, portSpeed int,
 simNumber text COLLATE NOCASE, simPassword text COLLATE NOCASE, networkID2use text COLLATE NOCASE, modemworktype text COLLATE NOCASE,
 dateCreated text, RecordStatus int DEFAULT 0)
GO
CREATE TABLE GSMProviders (sysID INTEGER PRIMARY KEY, Carrier text COLLATE NOCASE, UniqueNetworkID text COLLATE NOCASE)
GO
CREATE TABLE generatedmobile (sysID INTEGER PRIMARY KEY, GSM text COLLATE NOCASE, TransCode text COLLATE NOCASE,
 GTransCode text COLLATE NOCASE, UniqueID text COLLATE NOCASE, IsInAddressBook int DEFAULT 0)
GO
CREATE TABLE messagehistory (sysID INTEGER PRIMARY KEY, Message text COLLATE NOCASE, Subject text COLLATE NOCASE,
 Recipient text COLLATE NOCASE, CarbonCopy text COLLATE NOCASE, BlindCarbonCopy text COLLATE NOCASE, Priority int DEFAULT 3,
 dateCreated text, timeCreated text, Status text COLLATE NOCASE, TransCode text COLLATE NOCASE,
 MsgType text COLLATE NOCASE DEFAULT 'outbox', TrialTime int NOT NULL DEFAULT 0, UserID int, scheduledDate text,
 Scheduled int DEFAULT 0)
GO
CREATE TABLE messagefiles (sysID INTEGER PRIMARY KEY, Attachment text COLLATE NOCASE, TransCode text COLLATE NOCASE,
 extensionName text COLLATE NOCASE, realFileName text COLLATE NOCASE, fileTranscode text COLLATE NOCASE)
GO
CREATE TABLE resellerclients (sysID INTEGER PRIMARY KEY, UniqueCode text COLLATE NOCASE, CompanyName text COLLATE NOCASE,
 UserName text COLLATE NOCASE, CompanyAddress text COLLATE NOCASE, ContactPerson text COLLATE NOCASE, Email text COLLATE NOCASE,
 Mobile text COLLATE NOCASE, Religion text COLLATE NOCASE, Country text COLLATE NOCASE, Credit int, TransCode text COLLATE NOCASE)
GO
CREATE TABLE smsreseller (SN INTEGER PRIMARY KEY, UsernameOwner text COLLATE NOCASE, UniqueCodeOwner text COLLATE NOCASE,
 UniqueCodeResold text COLLATE NOCASE, smsqty int, DateRecorded text)
GO
CREATE TABLE refundmoney (Qty text COLLATE NOCASE, UniqueCode text COLLATE NOCASE, username text COLLATE NOCASE, Wpassword text COLLATE NOCASE)
GO
INSERT INTO config (sysID,UniqueCode,ResellerPackage,cUniqueCode,WebUserName,WebPassword,SenderName,ServiceType,ZipCode,rMobileContacts,rCompanyName,rCompanyEmail,rCompanyWebSite,rCompanyAddress,raccountName,raccountNumber,rbankBranch,rbankName,rMessage,rqty,ramt,CurName,IsReseller,FTPLANAddress,FTPLANUsername,FTPLANPassword,SMTPAddress,SMTPUsername,SMTPPassword,SMTPEmail,BackupFolder,RegisteredCompanyName,DisplayMsg,freeze,serverpath,smsParty,ActivationCode,BaseSMS,SMSQuery,SMTPSysCode,SMPPSysCode,QtyBase,DownLoadRange)
 VALUES (1,'111111111111','0','','','','','','','','','','','','','','','','','','','','','','','','','','','','','','','','','101115104102114','','','','','','','')
GO
INSERT INTO applicationgroup (sysID,GroupName,RecordStatus,DateCreated,UserID,SystemAdministrator,ReportRight,UpdateRight,DeleteRight,SaveRight,CodeConfigRight,MobileGenRight,MobileExtractRight,OpinionPollRight,ComplaintRight,RegisterRight,AuditRight)
 VALUES (1,'Administrator',0,date('now','localtime'),1,1,1,1,1,1,1,1,1,1,1,1,1)
GO
INSERT INTO applicationusers (sysID,UserName,UserPassword,StaffNames,GroupID,UserID,RecordStatus,SMSRight,EmailRight,Export2ExcelRight,AutoSwitchTime,QtySms,QtySent,Frequency,MaxQty,LimitedQty,NoAutoRefill)
 VALUES (1,'sysadm','048052057048052057048053052048052057048052056048052057048052057048052057048053050048052057048052056048053055048052056048053055048053053048052057048052057048053051','System Administrator',1,1,0,1,1,1,0,0,0,'Daily',1,0,0)
