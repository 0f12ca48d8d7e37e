' Holds the application's shared state as module-level fields: connection objects for each
' supported database type, session flags, user rights, paths, mail and transfer settings, and the
' enums that classify them. Any code in the project reads and writes these fields directly, so a
' value set in one place, such as _TypeOfDatabase or UserID, changes how later calls behave
' elsewhere. GrabError is the only method. It turns an error message into an insert on errortable,
' escaping quotes according to the current database type, and hands the statement to GenTool to
' run.
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports System.Data.SqlClient
Imports System.Windows.Forms.MessageBox

Public Module CLVar
    ''' <summary>
    ''' With no initializer this starts as GeneralVersion, the first member of
    ''' GeneralToolVersionType, whose value is 0.
    ''' </summary>
    Friend ToolVersionType As GeneralToolVersionType
    Friend _DisplayGridError As Boolean = False
    Public Enum InstallationChecks
        ODBC_Check
        MySQL_Check
    End Enum

    '   xtra:      Enum InstallationChecks
    Public Enum GeneralToolVersionType


        GeneralVersion
        StandardVersion
        EnterpriseVersion
        PremiumVersion
    End Enum

    '   xtra:      Enum GeneralToolVersionType

    'gobal variable for backup
    Friend WebPassword As String = ""
    Friend WebUserName As String = ""
    ''' <summary>
    ''' Two fields share this declaration, and both start empty.
    ''' </summary>
    Friend UniqueCode As String = "", cUniqueCode As String = ""
    Friend Backup2Server As Boolean = False
    Friend SendersName As String = ""
    Friend FixIt As Boolean = False
    Friend AutomaticUpdate As Boolean = False
    Friend AlertOnBirthDay As Boolean = False
    Friend RememberPassword As Boolean = False
    Friend IsRWantRInterface As Boolean = False
    Friend ServiceType As Integer = 0
    Friend Freeze As Short = 0
    ''' <summary>
    ''' These helper instances are created when the module's fields are first initialized, and
    ''' GrabError depends on GenTool to run its insert.
    ''' </summary>
    Friend GentoolWebClient As NorvinixWebClient = New NorvinixWebClient
   
    Friend GenTool As NorvinixFunctions = New NorvinixFunctions
    ''' <summary>
    ''' Both version fields start at the same value, 4.
    ''' </summary>
    Friend BlastVersion As Short = 4
    Friend newBlastVersion As Short = 4
    Friend filepathDownload As String = ""
    Friend filepathDownloadA As String = ""
    Friend globalValvatroID As String = ""

    ''' <summary>
    ''' FolderDownload is the startup folder plus a version subfolder with no trailing separator,
    ''' while FolderDownload1 is the startup folder itself.
    ''' </summary>
    Friend FolderDownload As String = Application.StartupPath & "\version"
    Friend FolderDownload1 As String = Application.StartupPath
    Friend MaxSMS As Long = 0
    Friend smsDuration As String = ""

    Friend GTransCode As String = ""
    Friend AllowedMaxSmsQuantity As Boolean = False
    Friend SysUserName As String = ""
    Friend SysPassword As String = ""
    Friend RefreshContact As Short = 0
    Friend StopContactUpload As Boolean
    Friend StopProcess As Boolean = False

  
    ''' <summary>
    ''' Defaults to Access. GrabError reads this to choose its escaping, so it must hold the real
    ''' database type before any error is logged.
    ''' </summary>
    Friend _TypeOfDatabase As DataBaseTypes = DataBaseTypes.db_ACCESS
    Friend _ConnectionString As String
    Friend _SerNDataUserPass As String = ""
    Friend UserOperator As Long = 0

    Friend dbHandleState As Boolean = True
    Friend FillGrdSQL As String = ""
    Friend FillGrdWhereSQL As String = ""
    Friend _AutoNumberGrid As Boolean = True
    Friend _ReLoadData As Boolean = True
    Friend _BaseSQL4Unique As String = ""
    Friend _UpdateCaption As String = "&Update Record"
    Friend _ControlCaption As String = "&Save Record"

    Public StartLabelMovementGlobal As Boolean = False
    Friend _CharacterCasing As CharacterCasingOption = CharacterCasingOption.NormalCasing
    Friend dbpicture As Boolean = True
    Friend PicFromFile As Boolean = False
    Friend UserID As Integer = 1
    Public ImagePath As String = "C:\"
    Friend GenPicNewName As String = ""
    Public dbSaveHandle As Boolean = True
    ''' <summary>
    ''' Each provider has its own connection and command fields, and all of them start as Nothing
    ''' except OleCmdODBC, which is created up front. Code must assign the others before using them,
    ''' or member access throws a NullReferenceException.
    ''' </summary>
    Friend OleDb As OleDbConnection = Nothing
    Friend OleCmd As OleDbCommand = Nothing
    Friend OleDbODBC As OdbcConnection = Nothing
    Friend OleCmdODBC As OdbcCommand = New OdbcCommand
    Friend OleCmdODBCTransaction As OdbcTransaction
    Friend OleDbOracle As OracleClient.OracleConnection = Nothing
    Friend OleCmdOracle As OracleClient.OracleCommand = Nothing
    Friend OleDbSQLSERVER As SqlConnection = Nothing
    Friend OleCmdSQLSERVER As SqlCommand = Nothing
    Friend BlastCPath As String = ""
    Friend ConnectionPathWeb As String = "http://localhost/xmobileoffice/smsblast/smsBlast.asmx"
    Friend WasteCode As String = ""
    Friend QtyLeft As Long = 0
    Friend Qty2Send As Long = 0
    Friend MessageM As String = "", MobileNumbers As String = ""
    Friend TotalCr As Long = 0
    Friend BackUpWeekday As Short = 2
    Friend AutoBackUpFreqHour As Short = 2
    Friend AutoBackup As Boolean = False
    Friend BackupFolderPaths() As String
    Friend ServerNameCopy As String = ""
    Friend RemoveServerConnectionString As String = ""
    Friend TotalMsgLenght As Integer = 0
    Friend msgCounter As Integer = 0
    Friend LatestValue As String = ""
    Friend DeductSentSMS As Long = 0
    Friend TotalSMS As Long = 0
    Friend frmsms2 As Control
    Friend UniqueCodeDelete As String = ""
    Friend DontAskClose As Boolean
    Friend StopBackupProcess As Boolean = True
    Friend ResellerSystem As Boolean = False
    Friend DirectlinkSystem As Boolean = False
    Friend ShowReseller As Boolean = False
    Friend ResellerSQL As String = ""
    Friend UploadRight As Short = 0
    Friend SmsDeductible As Short = 1000
    Friend UniqueCodeDIsplay As String = ""
    Friend WasteCodeContact As String = ""
    Friend ZipCodeName As String = ""
    Friend BlastOnce As Short = 98
    ''' <summary>
    ''' Two fields share one declaration, starting at 11 and 15.
    ''' </summary>
    Friend MobileMaxDigit As Short = 11, AbnormalMobileDigit As Short = 15
    Friend CancelBlastAuto As Boolean
    'reseller detail
    Friend rMobileContacts As String = ""
    Friend rCompanyName As String = ""
    Friend rCompanyEmail As String = ""
    Friend rCompanyWebSite As String = ""
    Friend rCompanyAddress As String = ""
    Friend ResellerPackage As String = "0"

    Friend HourRange As Short = 0
    Friend AutomAticUpload As Boolean = True
    Friend SQLDataManipulation As String = ""
    Friend FetchTaskSecond As Short = 30
    Friend FetchSchedule As Short = 120
    Friend GlobalDisplayMsg As String = ""
    Friend GlobalSQL4AddressBook As String = ""
    Friend OnInsertClose As Boolean
    Friend CancelStartedUpload As Boolean
    Friend StopAtCheckName As Boolean

    Friend downloadstarted As Boolean
    Friend HasInboxProcessOn As Boolean
    Friend SMSBlastWasSuccessful As Boolean
    Friend SMSBlastIsOnProgess As Boolean
    Friend SimReadIsOnProgress As Boolean
    Friend GlobalFilePath As String = ""
    Friend SendMailChecker As Boolean
    Friend ReadMailChecker As Boolean
    Friend StopFromRefreshingControl As Boolean
    Friend _RegitsrationInfo As String = ""
    Friend QtySent As Long = 0
    Friend emailReadSupport As Boolean
    Friend emailBlastSupport As Boolean
    Friend enableTwowaymessaging As Boolean
    Friend enableSMSMessage As Boolean

    Friend StaffNameFull As String = ""
    Friend RegisteredCompanyName As String = ""
    Friend LocaldbServerName As String = "(local)"
    Friend localdbName As String = "xsmsblaster"
    Friend LocaldbUsername As String = "sa"
    Friend LocaldbPassword As String = "YOUR_DB_PASSWORD"
    Friend SystemConfigRight As Boolean
    Friend SMSRight As Boolean = False
    Friend EmailRight As Boolean = False
    Friend ReportRight As Boolean
    Friend SaveRight As Boolean = False
    Friend ModifyRight As Boolean = False
    Friend DeleteRight As Boolean = False
    Friend CodeConfigRight As Boolean = False
    Friend AuditRight As Boolean = False
    Friend MobileGenRight As Boolean = False
    Friend MobileExtractRight As Boolean = False
    Friend OpinionPollRight As Boolean = False
    Friend ComplaintRight As Boolean = False
    Friend RegisterRight As Boolean = False

    ''' <summary>
    ''' The comma lists xLocalDB and XDBCaption and the array CslqinUse name the same two tables in
    ''' the same order, addressgroup first and then addressbook. Changing one without the others
    ''' breaks that positional match.
    ''' </summary>
    Friend xLocalDB As String = "addressgroup,addressbook"
    Friend XDBCaption As String = "Address Group,Address Book"
    ''' <summary>
    ''' Splitting on the semicolon yields two SELECT statements, with element 0 for addressgroup and
    ''' element 1 for addressbook. A semicolon inside either query would split it into more
    ''' elements.
    ''' </summary>
    Friend CslqinUse As String() = "select GroupName,IsPublic,UserID,IsGenerated,TransCode from addressgroup;select Surname,Othernames,GroupID,Mobile,DOB,GeneralNote,EmailAddress,GName,Status,UserID,TransCode from addressbook".Split(";"c)
    Friend FTPLANAddress As String = ""
    Friend FTPLANUsername As String = ""
    Friend FTPLANPassword As String = ""

    Friend SMTPAddress As String = ""
    Friend SMTPUsername As String = ""
    Friend SMTPPassword As String = ""
    Friend SMTPEmail As String = ""
    Friend MailRetryTime As Integer = 8
    Friend AutoGrantAccess As Boolean

    ''' <summary>
    ''' All three folder paths end in a backslash, so a file name can be appended directly. The temp
    ''' and all-users paths come from special folders, and the third comes from the startup folder.
    ''' </summary>
    Friend GlobalTempFolderPath As String = My.Computer.FileSystem.SpecialDirectories.Temp & "\smsblasttool7\"
    Friend GlobalSettingsFolder As String = My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData & "\smsblasttool7\"
    Friend GlobalFolderPath As String = Application.StartupPath & "\smsblasttool7\"
    Friend AutoSwitchTime As Integer = 0
    Friend NumberReady As Integer = 0
    ''' <summary>
    ''' Logs an error by writing one row to errortable with the message, today's date, the source,
    ''' UserID and the machine name. The values sit inside single-quoted SQL literals, so quotes are
    ''' handled per database: SQL Server and Compact double them, every other type removes them, and
    ''' ODBC 3.5, ODBC 5.1 and DSN also double backslashes. ErrorSource may be Nothing, but ErrorMsg
    ''' may not, since Replace is called on it directly.
    ''' </summary>
    Public Sub GrabError(ByVal ErrorMsg As String, ByVal ErrorSource As String)
        If _TypeOfDatabase = DataBaseTypes.db_MSSQL OrElse _TypeOfDatabase = DataBaseTypes.SQL_Server_Compact_Edition Then
            ' For example, can't becomes can''t, which the server reads back as can't.
            ErrorMsg = ErrorMsg.Replace("'", "''")
            If ErrorSource IsNot Nothing Then ErrorSource = ErrorSource.Replace("'", "''")
        Else
            ' Here can't becomes cant, so the stored message loses its apostrophe.
            ErrorMsg = ErrorMsg.Replace("'", "")
            If ErrorSource IsNot Nothing Then ErrorSource = ErrorSource.Replace("'", "")
            If _TypeOfDatabase = DataBaseTypes.db_ODBC3_5 OrElse _TypeOfDatabase = DataBaseTypes.db_ODBC5_1 OrElse _TypeOfDatabase = DataBaseTypes.db_DSN Then
                ' For example, C:\temp becomes C:\\temp, so the backslash is not read as an escape
                ' character inside the literal.
                ErrorMsg = ErrorMsg.Replace("\", "\\")
                If ErrorSource IsNot Nothing Then ErrorSource = ErrorSource.Replace("\", "\\")
            End If
        End If
        ' The date is written as yyyy-MM-dd text with no time part. A Nothing ErrorSource
        ' concatenates as an empty string, which gives an empty quoted literal.
        Dim sql As String = "insert into errortable (ErrorMsg,  DateExposed, Host_Form, OperatorID,SystemName)  values ( '" & ErrorMsg & "','" & Format(Now, "yyyy-MM-dd") & "','" & ErrorSource & "'," & UserID & ",'" & My.Computer.Name & "')"
        GenTool.ExecuteDatabase(sql, False)
    End Sub

    Public Enum FillGridTypeOption
        Normal
        Extended
        Binding
    End Enum '  xtra -      Enum FillGridTypeOption
    ''' <summary>
    ''' Starts as Normal, the first FillGridTypeOption member.
    ''' </summary>
    Friend _FillGridType As FillGridTypeOption = FillGridTypeOption.Normal
    ''' <summary>
    ''' Values are fixed explicitly as 0, 1 and 2 on an unsigned 16-bit base, so stored or compared
    ''' numbers stay the same if the members are reordered.
    ''' </summary>
    Public Enum CharacterCasingOption As UShort
        NormalCasing = 0
        LowerCase = 1
        UpperCase = 2
    End Enum '   xtra:      Enum CharacterCasingOption
    ''' <summary>
    ''' Members take implicit values 0 to 7 in declaration order, so inserting a member shifts the
    ''' numbers of those after it. GrabError compares against these names, not numbers.
    ''' </summary>
    Public Enum DataBaseTypes
        db_ODBC3_5
        db_ODBC5_1
        db_DSN
        db_MSSQL
        db_Oracle
        db_ACCESS
        db_XML
        SQL_Server_Compact_Edition
    End Enum '   xtra:      Enum DataBaseTypes

    ''' <summary>
    ''' Members take implicit values 0 to 4 in declaration order, so reordering them changes any
    ''' number stored for them.
    ''' </summary>
    Public Enum SendTypeForm

        SingleSMS
        BulkSMS
        ScheduleSMS
        DirectSMSLink
        useModem
    End Enum

End Module
