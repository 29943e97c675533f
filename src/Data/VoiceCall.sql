-- Tables of the VoiceCall database (Access DDL). AutoNo columns are plain numbers that the
-- program fills with FindNextNo.
CREATE TABLE outbox (AutoNo LONG, MobileNo TEXT(50), AudioPath TEXT(255), Channel TEXT(50), CreateddtTm DATETIME, Priority LONG, Status TEXT(50), MessageID TEXT(50), Attempt LONG);
CREATE TABLE success (AutoNo LONG, MobileNo TEXT(50), AudioPath TEXT(255), Channel TEXT(50), ProcessByChannel TEXT(50), CreateddtTm DATETIME, Priority LONG, CallDttm DATETIME, CallSetupDuration LONG, CallDuration LONG, CallComplete YESNO, Reason TEXT(255), Detail MEMO, MessageID TEXT(50), DTMFEntry TEXT(50));
CREATE TABLE fail (AutoNo LONG, MobileNo TEXT(50), AudioPath TEXT(255), Channel TEXT(50), ProcessByChannel TEXT(50), CreateddtTm DATETIME, Priority LONG, CallDttm DATETIME, CallSetupDuration LONG, Reason TEXT(255), Detail MEMO, FailReason TEXT(255), MessageID TEXT(50), Attempt LONG);
CREATE TABLE inbox (AutoNo LONG, MobileNo TEXT(50), AudioPath TEXT(255), Channel TEXT(50), CreateddtTm DATETIME, CallDuration LONG, CallComplete YESNO, Reason TEXT(255), Detail MEMO, CallType TEXT(50), DTMFEntry TEXT(50));
CREATE TABLE schedule (AutoNo LONG, MobileNo TEXT(50), AudioPath TEXT(255), Channel TEXT(50), Priority LONG, ScheduleDate DATETIME, ScheduleTime DATETIME, Status TEXT(50));
CREATE TABLE groupmaster (GroupName TEXT(50), NoOfContact LONG);
CREATE TABLE contactmaster (FirstName TEXT(50), LastName TEXT(50), MobileNo TEXT(50), GroupName TEXT(50), Active YESNO);
CREATE TABLE settings (Channel TEXT(50), DialDelay LONG, DefaultFile TEXT(255), PlayType TEXT(50), PlayDelay LONG, InDelay LONG, Volume LONG, ConnectDelay LONG, StartTime TEXT(50), EndTime TEXT(50), FailAttempt LONG, FailPriority LONG, EnableDTMF YESNO, DTMFThresold TEXT(50), DTMFInterval TEXT(50));
CREATE TABLE smssettings (Channel TEXT(50), SMSText MEMO);
CREATE TABLE usermanagement (UserName TEXT(50), UPassword TEXT(50), Validity DATETIME, Credit LONG, CheckActive YESNO, Priority TEXT(50), Channel TEXT(50), profile TEXT(50));
CREATE TABLE forwardoutbox (FolderPath TEXT(255), AudioPath TEXT(255), VoiceProfile TEXT(50));
CREATE TABLE voiceprofile (VProfileName TEXT(50), AudioPath TEXT(255), Channel TEXT(50), Priority LONG);
CREATE TABLE voicewebaudio (WebPath TEXT(255));
CREATE TABLE httpsettings (Port LONG);
CREATE TABLE replyurl (ReplyURL TEXT(255));
INSERT INTO settings VALUES ('Default', 0, '', 'After', 60, 0, 5, 0, '00:00', '23:59', 3, 1, False, 0, 0);
