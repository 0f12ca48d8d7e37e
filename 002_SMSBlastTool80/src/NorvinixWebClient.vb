Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Web
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Net.Mail
Imports System.Threading
Imports System.Data
Imports SMS_Blast_Tool_8._0.CLVar
Imports System.Net.NetworkInformation
''' <summary>
''' Sends and receives e-mail for the program's message store, and moves files over FTP, HTTP and
''' the web. Pending rows in messagehistory, with their attachments stored as Base64 in messagefiles
''' under a shared TransCode, are sent through either the AEMAILLib SMTP component or
''' System.Net.Mail. Each row's Status and TrialTime are then updated from the outcome, and incoming
''' POP3 mail is written into the same two tables as inbox rows. CLVar.SendMailChecker and
''' CLVar.ReadMailChecker mark a batch as running and are cleared in Finally blocks. The FTP helpers
''' fall back to CLVar's LAN credentials when given blank ones and report failure as False, Nothing
''' or 0 rather than throwing; the download and tree-copy routines use them to fetch update files
''' and mirror local folders onto the LAN FTP server.
''' </summary>
Public Class NorvinixWebClient
#Region "Variables"
    ''' <summary>
    ''' SendMailViaDotNetWithThread parks its arguments in these fields because the thread start
    ''' routine takes no parameters; the worker reads them after the thread starts. fastSystemEmail
    ''' also reads Priority and SendWholeMailViaDotnetClass reads DeliveryOptions, so those sends
    ''' use whatever the last threaded send stored, or the enum zero values (Normal, None) if none
    ''' has run.
    ''' </summary>
    Private Body As String
    Private Subject As String
    Private DeliveryOptions As DeliveryNotificationOptions
    Private Priority As MailPriority
    Private ToMail As MailAddress
    Private FromMail As MailAddress
    Private AttachFile As String
    Private bcc As MailAddress
    Private CC As MailAddress
    ''' <summary>
    ''' DownloadNow fills these from the web reply: comma-separated source URLs and matching
    ''' destination file names for server and client files, the new version number, and the reported
    ''' sizes.
    ''' </summary>
    Private sDestinationPath As String = ""
    Private sSourcePath As String = ""
    Private cDestinationPath As String = ""
    Private cSourcePath As String = ""
    Private sFilesize As String = ""
    Private cFilesize As String = ""
    Private sBlastVersion As String = ""
    ''' <summary>
    ''' DoCopyxHelp and DoCopyFile share this flag. It is False only until the first top-level file
    ''' pass ends, which sends the starting folder's files to the FTP root; after that, files go to
    ''' the folder's path relative to the local root. Nothing here resets it, so it stays True for
    ''' later calls on the same instance.
    ''' </summary>
    Private HasDone As Boolean = False


#End Region


    ''' <summary>
    ''' Reads a whole URL response into a string. Any failure, including a malformed URL or a
    ''' network error, yields an empty string, so callers cannot tell an empty page from an error.
    ''' </summary>
    Public Shared Function StringFromURL(ByVal URL As String) As String
        Try
            ' Closed when read: under Mono an open reply keeps its connection, and the third call to a host waits out its timeout.
            Using sr As New StreamReader(StreamFromURL(URL))
                Return sr.ReadToEnd
            End Using
        Catch ex As Exception
            Return ""
        End Try
    End Function


    ''' <summary>
    ''' Opens a read stream on the URL using the current Windows user's default credentials; the
    ''' caller owns the stream and must close it.
    ''' </summary>
    Private Shared Function StreamFromURL(ByVal URL As String) As Stream
        Dim client As New WebClient
        client.UseDefaultCredentials = True
        Return client.OpenRead(URL)
    End Function

#Region "Recieving Email"


    ''' <summary>
    ''' Starts the AEMAILLib batch send on a new thread unless CLVar.SendMailChecker shows a run in
    ''' progress. The flag is set only once the worker begins, not here.
    ''' </summary>
    Public Sub SendWholeMailWithThread()
        If CLVar.SendMailChecker Then Return
        Dim msgThread As New Thread(AddressOf SendWholeMailNoThread)
        msgThread.Start()
    End Sub
    ''' <summary>
    ''' Same pattern for reading POP3 mail, guarded by CLVar.ReadMailChecker, which the worker sets
    ''' when it starts.
    ''' </summary>
    Public Sub ReadWholeEmailWithThread()
        If CLVar.ReadMailChecker Then Return
        Dim msgThread As New Thread(AddressOf ReadWholeMailNoThread)
        msgThread.Start()
    End Sub


    ''' <summary>
    ''' Pulls every message from the POP3 server, stores it and its attachments in the database, and
    ''' deletes it from the server once its messagehistory insert reports success. The activation
    ''' key is created before the AEMAILLib calls and destroyed in Finally, together with clearing
    ''' the read flag, so the key exists only for the length of the run. An error inside the loop
    ''' ends the run silently; messages already processed stay stored and deleted.
    ''' </summary>
    Public Sub ReadWholeMailNoThread()
        Try
            Dim fileName As String
            Dim Extensionname As String
            Dim fileTransCode As String
            Dim totatlAttch As Integer
            Dim sqlInset As String
            Dim MSgTransCode As String
            Try
                GenTool.CreateActivationKey()
                CLVar.ReadMailChecker = True
                ' The POP3 login reuses the SMTP host, user name and password from CLVar.
                Dim EmailServer As New AEMAILLib.Pop3Server, EmailMessage As New AEMAILLib.Pop3Mail, totalpop As Long
                EmailServer.Connect(CLVar.SMTPAddress, CLVar.SMTPUsername, CLVar.SMTPPassword)
                ' Leaves without processing when the component reports neither a connection nor an
                ' error code; the outer Finally still clears the flag and the key.
                If EmailServer.IsConnected() = 0 AndAlso EmailServer.LastError = 0 Then
                    Return
                End If
                totalpop = EmailServer.CountMessages
                sqlInset = ""
                Dim attaches() As String
                Dim fileSave As String
                Dim fileNamexx As String
                fileNamexx = "insert into  messagefiles(Attachment,TransCode,extensionName,realFileName,fileTranscode) values ('"
                MSgTransCode = ""
                ' POP3 message numbers start at 1, so the loop runs from 1 to the count read once
                ' before the loop.
                For msgIndex As Long = 1 To totalpop
                    EmailMessage = EmailServer.GetEmailMessage(msgIndex)

                    ' One TransCode per message, built as a random code around a unique code,
                    ' links the messagehistory row to every messagefiles row written for that
                    ' message's attachments.
                    MSgTransCode = GenTool.GenerateRNDCode(True, True) & GenTool.GenerateUniqueCode() & GenTool.GenerateRNDCode(True, True)

                    totatlAttch = EmailMessage.CountAttachments()
                    For index As Integer = 1 To totatlAttch
                        fileName = EmailMessage.GetAttachmentName(index)
                        ' Each attachment also gets its own fileTranscode.
                        ' SendWholeMailViaDotnetClass uses it to name the temporary file when the
                        ' attachment is sent again.
                        fileTransCode = GenTool.GenerateRNDCode(True, True) & GenTool.GenerateUniqueCode()

                        ' The extension is the text after the last dot: "report.pdf" gives ".pdf",
                        ' and a name with no dot, such as "README", gives ".README".
                        attaches = fileName.Split(".")
                        Extensionname = "." & attaches(attaches.Length - 1)

                        fileSave = ""

                        ' The saved path appends the extension to the full name, so "report.pdf"
                        ' is written as "report.pdf.pdf" in the temp folder. Path.GetFileName
                        ' strips any directory part from the sender-supplied name, so the file
                        ' lands inside the temp folder.
                        Dim attachPath As String = CLVar.GlobalTempFolderPath & Path.GetFileName(Trim(fileName) & Trim(Extensionname))
                        EmailMessage.SaveAttachment(index, attachPath)
                        ' The saved file's bytes are Base64 encoded into fileSave for the
                        ' Attachment column. Base64 text contains no single quotes, which is why
                        ' only the names below have their quotes doubled.
                        fileSave = GenTool.Base64Encode(attachPath, fileSave)


                        ' The SQL is built by concatenation; single quotes in the extension and
                        ' the original name are doubled so they stay inside their literals.
                        sqlInset = fileNamexx & fileSave & "','" & MSgTransCode & "','" & Replace(Extensionname, "'", "''") & "','" & Replace(fileName, "'", "''") & "','" & fileTransCode & "')"
                        GenTool.ExecuteSQL(sqlInset)

                    Next


                    ' Inbox rows get Status 'success', so the send batches, which select only
                    ' 'pending' rows, never pick them up.
                    sqlInset = "insert into messagehistory (Message,Subject,Recipient,CarbonCopy,dateCreated,timeCreated, MsgType,Status,TransCode) Values ('" & Replace(EmailMessage.Body, "'", "''") & "','" & Replace(EmailMessage.Subject, "'", "''") & "','" & Replace(EmailMessage.FromAddress, "'", "''") & "','" & Replace(EmailMessage.CcAddress, "'", "''") & "',date(),time(),'inbox','success','" & MSgTransCode & "')"
                    ' For the ODBC database types the statement is rebuilt with date(now()) and
                    ' time(now()) in place of bare date() and time(); every other value stays the
                    ' same.
                    If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 Or CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Then
                        sqlInset = "insert into messagehistory (Message,Subject,Recipient,CarbonCopy,dateCreated,timeCreated, MsgType,Status,TransCode) Values ('" & Replace(EmailMessage.Body, "'", "''") & "','" & Replace(EmailMessage.Subject, "'", "''") & "','" & Replace(EmailMessage.FromAddress, "'", "''") & "','" & Replace(EmailMessage.CcAddress, "'", "''") & "',date(now()),time(now()),'inbox','success','" & MSgTransCode & "')"
                    End If
                    ' A message is removed from the server only after its history row is stored.
                    ' After a failed insert it stays on the server and is read again on the next
                    ' run, and its attachment rows are inserted again under a new TransCode.
                    If GenTool.ExecuteSQL(sqlInset) Then
                        EmailServer.DeleteMessage(msgIndex)
                    End If
                    Application.DoEvents()
                Next
                EmailServer.Disconnect()
            Catch ex As Exception

            End Try


        Finally
            CLVar.ReadMailChecker = False
            GenTool.DestroyActivationKey()
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Returns True only when an ICMP echo to the address succeeds; a blank address or a
    ''' PingException gives False. The mail methods call this first, so a host that does not answer
    ''' ping is treated as unreachable even if its SMTP port would answer.
    ''' </summary>
    Private Shared Function DoesPing(ByVal Address As String) As Boolean
        If Address.Trim.Length > 0 Then
            Try
                Dim pingSender As New Ping()
                Dim reply As PingReply = pingSender.Send(Address)
                Return (reply.Status = IPStatus.Success)
            Catch Err As PingException
                Return False
            End Try
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Deletes the files directly inside sPath, not those in subfolders. The first failure, such as
    ''' a locked file, stops the loop and is swallowed, leaving the remaining files in place.
    ''' </summary>
    Public Sub DeleteEmailTemp(ByVal sPath As String)
        Try
            Dim FilesList() As String = Directory.GetFiles(sPath)
            For index As Integer = 0 To FilesList.Length - 1
                File.Delete(FilesList(index))
            Next
        Catch ex As Exception

        End Try
    End Sub
    Public Function ValidateEmail(ByVal emailaddress As String) As String
        Dim components() As String = emailaddress.Split("@")
        If components.Length <= 1 Then Return False
        If components(0) = "" Or components(1) = "" Then Return False
        components = components(1).Split(".")
        If components.Length <= 1 Then Return False
        If components(0) = "" Or components(1) = "" Then Return False
        Return True
    End Function


    ''' <summary>
    ''' Tests SMTP settings by connecting with AEMAILLib and disconnecting again; True means
    ''' LastError was 0 after Connect. The component writes its log and activity files into the temp
    ''' folder.
    ''' </summary>
    Public Function ConnectSMTP(ByVal SmtpServer As String, ByVal Username As String, ByVal Password As String) As Boolean
        Try
            Dim EmailServer As New AEMAILLib.SmtpServer
            EmailServer.LogFile = CLVar.GlobalTempFolderPath & "logweb.txt"
            EmailServer.ActivityFile = CLVar.GlobalTempFolderPath & "logweb1.txt"
            EmailServer.Connect(SmtpServer, Username, Password)
            If EmailServer.LastError = 0 Then
                EmailServer.Disconnect()
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            Return False
        End Try
    End Function


    'General Email Sender if you put false code will not be thread
    Public Function SendMailViaDotNetClassNoThread(ByVal Body As String, ByVal Subject As String, ByVal DeliveryOptions As DeliveryNotificationOptions, ByVal Priority As MailPriority, ByVal ToMail As MailAddress, ByVal FromMail As MailAddress, ByVal AttachFile As String, ByVal bcc As MailAddress, ByVal CC As MailAddress) As Boolean
        ' Sends one message synchronously through System.Net.Mail and returns True once
        ' SmtpClient.Send returns; a failed ping or any exception gives False. The attachment is
        ' added only when its path exists, so a missing file sends the mail without it instead of
        ' failing.
        Dim objMessage As New MailMessage()
        If Not DoesPing(CLVar.SMTPAddress) Then Return False
        Using objMessage
            Try
                With objMessage
                    Dim MailAttatch As Attachment
                    If Not AttachFile Is Nothing Then
                        If File.Exists(AttachFile) Then
                            MailAttatch = New Attachment(AttachFile)
                            .Attachments.Add(MailAttatch)
                        End If
                    End If
                    If Not bcc Is Nothing Then objMessage.Bcc.Add(bcc)
                    If Not CC Is Nothing Then .CC.Add(CC)
                    ' Every send path in this class encodes the body as UTF-16 (Encoding.Unicode).
                    .BodyEncoding = System.Text.Encoding.Unicode

                    .To.Add(ToMail)
                    .From = FromMail
                    .Priority = Priority
                    .DeliveryNotificationOptions = DeliveryOptions
                    If Not FromMail Is Nothing Then .ReplyTo = FromMail
                    .Sender = FromMail
                    .Subject = Subject
                    .Body = Body
                    Dim client As New SmtpClient
                    With client
                        .Host = CLVar.SMTPAddress
                        ' With EnableSsl on port 25, SmtpClient uses STARTTLS on the plain port,
                        ' so the server must offer it or Send throws and the method returns False.
                        .Port = 25
                        .EnableSsl = True
                        .DeliveryMethod = SmtpDeliveryMethod.Network
                        .Credentials = New NetworkCredential(CLVar.SMTPUsername, CLVar.SMTPPassword)
                        .Send(objMessage)
                    End With
                    Return True
                End With
            Catch ex As Exception
                Return False
            End Try
        End Using
    End Function


    ''' <summary>
    ''' Sends an HTML message using server and credentials passed in rather than CLVar's. Priority
    ''' comes from the class field, not a parameter, and Nothing assigned to
    ''' DeliveryNotificationOptions is that enum's zero value, None.
    ''' </summary>
    Public Function fastSystemEmail(ByVal SMTPAddresssys As String, ByVal SMTPUsernamesys As String, ByVal SMTPPasswordsys As String, ByVal Body As String, ByVal Subject As String, ByVal ToMail As MailAddress, ByVal FromMail As MailAddress) As Boolean
        Dim objMessage As New MailMessage()
        If Not DoesPing(SMTPAddresssys) Then Return False
        Using objMessage
            Try
                With objMessage
                    .BodyEncoding = System.Text.Encoding.Unicode
                    .To.Add(ToMail)
                    .From = FromMail
                    .Priority = Priority
                    .DeliveryNotificationOptions = Nothing
                    If Not FromMail Is Nothing Then .ReplyTo = FromMail
                    .Sender = FromMail
                    .Subject = Subject
                    .Body = Body
                    .IsBodyHtml = True
                    Dim client As New SmtpClient
                    With client
                        .Host = SMTPAddresssys
                        .Port = 25
                        .EnableSsl = True
                        .DeliveryMethod = SmtpDeliveryMethod.Network
                        .Credentials = New NetworkCredential(SMTPUsernamesys, SMTPPasswordsys)
                        .Send(objMessage)
                    End With
                    Return True
                End With
            Catch ex As Exception
                Return False
            End Try
        End Using
    End Function

    ''General Email Sender WITH Thread
    Public Sub SendMailViaDotNetWithThread(ByVal Body1 As String, ByVal Subject1 As String, ByVal DeliveryOptions1 As DeliveryNotificationOptions, ByVal Priority1 As MailPriority, ByVal ToMail1 As MailAddress, ByVal FromMail1 As MailAddress, ByVal AttachFile1 As String, ByVal bcc1 As MailAddress, ByVal CC1 As MailAddress)
        Body = Body1
        Subject = Subject1
        DeliveryOptions = DeliveryOptions1
        Priority = Priority1
        ToMail = ToMail1
        FromMail = FromMail1
        AttachFile = AttachFile1
        bcc = bcc1
        CC = CC1
        ' AddressOf resolves to the parameterless overload, the only one matching the thread's
        ' start delegate.
        Dim msgThread As New Thread(AddressOf SendMailViaDotNetWithThread)
        msgThread.Start()
    End Sub
    ''' <summary>
    ''' Worker for the threaded send. It follows the same steps as SendMailViaDotNetClassNoThread
    ''' but reads every value from the fields, and it ends without any report when the ping fails.
    ''' </summary>
    Private Sub SendMailViaDotNetWithThread()

        Dim objMessage As New MailMessage()
        If Not DoesPing(CLVar.SMTPAddress) Then Exit Sub
        Using objMessage
            Try
                With objMessage
                    Dim MailAttatch As Attachment
                    If Not AttachFile Is Nothing Then
                        If File.Exists(AttachFile) Then
                            MailAttatch = New Attachment(AttachFile)
                            .Attachments.Add(MailAttatch)
                        End If
                    End If
                    If Not bcc Is Nothing Then objMessage.Bcc.Add(bcc)
                    If Not CC Is Nothing Then .CC.Add(CC)
                    .BodyEncoding = System.Text.Encoding.Unicode

                    .To.Add(ToMail)
                    .From = FromMail
                    .Priority = Priority
                    .DeliveryNotificationOptions = DeliveryOptions
                    If Not FromMail Is Nothing Then .ReplyTo = FromMail
                    .Sender = FromMail
                    .Subject = Subject
                    .Body = Body
                    Dim client As New SmtpClient
                    With client
                        .Host = CLVar.SMTPAddress
                        .Port = 25
                        .EnableSsl = True
                        .DeliveryMethod = SmtpDeliveryMethod.Network
                        .Credentials = New NetworkCredential(CLVar.SMTPUsername, CLVar.SMTPPassword)
                        .Send(objMessage)
                    End With
                End With
            Catch ex As Exception
                Trace.WriteLine(ex.Message)
            End Try
        End Using
    End Sub


    ''' <summary>
    ''' Batch send through AEMAILLib. One SMTP connection is opened and reused for every pending
    ''' row, highest Priority first, and only rows with TrialTime at most 10 are selected. The
    ''' private overload writes each row's outcome back. An empty queue or a connection error ends
    ''' the run, and the flag is cleared in Finally.
    ''' </summary>
    Public Sub SendWholeMailNoThread()
        Try
            Try
                CLVar.SendMailChecker = True
                Dim EmailServer As New AEMAILLib.SmtpServer
                EmailServer.Connect(CLVar.SMTPAddress, CLVar.SMTPUsername, CLVar.SMTPPassword)
                If Not EmailServer.LastError = 0 Then
                    Return
                End If
                Dim PendingMessage As New DataSet
                ' The query result is taken as a whole, and rows are then walked by index in the
                ' ORDER BY sequence.
                PendingMessage = GenTool.DataSetData("select sysID,Message,Subject,Recipient,CarbonCopy,BlindCarbonCopy,TrialTime,TransCode  from  messagehistory where Status='pending' AND TrialTime<=10 order by Priority desc")
                If PendingMessage.Tables(0).Rows.Count < 1 Then
                    Return
                End If
                With PendingMessage.Tables(0)
                    Dim row As DataRow
                    For index As Long = 0 To PendingMessage.Tables(0).Rows.Count - 1
                        row = PendingMessage.Tables(0).Rows(index)
                        ' Val turns the ID and trial-count columns into numbers. A NULL in a text
                        ' column such as CarbonCopy fails the String conversion; GrabError reports
                        ' it and the whole batch ends.
                        SendWholeMailNoThread(EmailServer, Val(row("sysID")), row.Item("Message"), row.Item("Subject"), row.Item("Recipient"), row.Item("TransCode"), row.Item("CarbonCopy"), row.Item("BlindCarbonCopy"), Val(row("TrialTime")))
                        Application.DoEvents()
                        row = Nothing
                    Next
                End With
                EmailServer.Disconnect()
            Catch ex As Exception
                GrabError(ex.Message, "")
            End Try

        Finally
            CLVar.SendMailChecker = False
        End Try
    End Sub
    ''' <summary>
    ''' Sends one queued message over an already connected server and records the result. Success
    ''' sets Status to 'success'. An error increments TrialTime, or marks the row 'failed' once the
    ''' passed count exceeds 8: a row read with TrialTime 8 that fails becomes 9, and if it fails
    ''' again on a later run it is marked failed. Any exception is swallowed, leaving the row
    ''' unchanged for the next run.
    ''' </summary>
    Private Sub SendWholeMailNoThread(ByVal EmailServer As AEMAILLib.SmtpServer, ByVal UID As Long, ByVal Message As String, ByVal Subject As String, ByVal Recipient As String, ByVal Transcode As String, ByVal CarbonCopy As String, ByVal BlindCarbonCopy As String, ByVal TrialTimes As Short)

        'Send mail with attachements
        Dim EmailMessage As New AEMAILLib.SmtpMail
        Try
            ' Attachment rows are matched by the message's TransCode, with single quotes doubled
            ' for the literal.
            Dim TransFile As DataSet = GenTool.DataSetData("select Attachment,extensionName,fileTranscode,realFileName from messagefiles where TransCode='" & Replace(Transcode, "'", "''") & "'")

            ' The temp folder is created if needed, because the attachments are decoded into it
            ' before being attached.
            If Not Directory.Exists(CLVar.GlobalTempFolderPath) Then
                Directory.CreateDirectory(CLVar.GlobalTempFolderPath)
            End If

            Dim sFilename As String = ""
            If Not TransFile Is Nothing AndAlso TransFile.Tables(0).Rows.Count > 0 Then
                Dim AttachCurrent As DataRow
                For Attach As Integer = 0 To TransFile.Tables(0).Rows.Count - 1
                    AttachCurrent = TransFile.Tables(0).Rows(Attach)
                    ' The temp file takes realFileName, the attachment's original name, so
                    ' recipients see that name; GetFileName keeps the file inside the temp folder.
                    sFilename = CLVar.GlobalTempFolderPath & Path.GetFileName(Trim(AttachCurrent(3)))
                    GenTool.Base64Decode(sFilename, AttachCurrent(0))
                    EmailMessage.AddAttachment(sFilename)
                    Application.DoEvents()
                    AttachCurrent = Nothing
                    Application.DoEvents()
                Next
            End If
            TransFile.Dispose()


            If CarbonCopy <> "" Then
                Dim destination() As String
                destination = CarbonCopy.Split(",")
                For indexBC As Integer = 0 To destination.Length - 1
                    EmailMessage.AddCc(destination(indexBC), "")
                    Application.DoEvents()
                Next
            End If


            If BlindCarbonCopy <> "" Then
                Dim destination1() As String
                destination1 = BlindCarbonCopy.Split(",")
                For indexBCX As Integer = 0 To destination1.Length - 1
                    EmailMessage.AddBcc(destination1(indexBCX), "")
                    Application.DoEvents()
                Next
            End If

            If Recipient <> "" Then
                Dim destination() As String
                destination = Recipient.Split(",")
                For indexBCS As Integer = 0 To destination.Length - 1
                    EmailMessage.AddTo(destination(indexBCS), "")
                    Application.DoEvents()
                Next
            End If


            EmailMessage.Subject = Subject
            EmailMessage.Body = Message
            ' Every batch message is sent from CLVar.SMTPEmail, whatever sender the row was
            ' created with.
            EmailMessage.FromAddress = CLVar.SMTPEmail
            ' The component's activity log for batch sends goes to a fixed path on drive C.
            EmailServer.ActivityFile = "C:\error.txt"
            EmailServer.Send(EmailMessage)
            If Not EmailServer.LastError = 0 Then
                ' The threshold here is 8, while SendWholeMailViaDotnetClass uses 10, so the
                ' number of attempts a row gets depends on which sender handles it.
                If TrialTimes > 8 Then
                    Dim SqlUpdate2 As String = "Update messagehistory set Status='failed' where sysID=" & UID
                    GenTool.ExecuteSQL(SqlUpdate2)
                Else
                    Dim SqlUpdate1 As String = "Update messagehistory set TrialTime=TrialTime+1 where sysID=" & UID
                    GenTool.ExecuteSQL(SqlUpdate1)
                End If
            Else
                Dim SqlUpdate As String = "Update messagehistory set Status='success' where sysID=" & UID
                GenTool.ExecuteSQL(SqlUpdate)
            End If

            EmailServer.Clear()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Batch send through System.Net.Mail. Unlike the AEMAILLib batch, it checks and sets
    ''' CLVar.SendMailChecker itself, so it is skipped while either batch has the flag set. It pings
    ''' the SMTP host once before reading the queue, and each row is then sent with its own
    ''' SmtpClient.
    ''' </summary>
    Public Sub SendWholeMailViaDotnetClass()
        Try
            If CLVar.SendMailChecker Then Return
            CLVar.SendMailChecker = True
            ' Returning here still runs the Finally block, which clears the flag.
            If Not DoesPing(CLVar.SMTPAddress) Then Return
            Dim PendingMessage As New DataSet
            PendingMessage = GenTool.DataSetData("select sysID,Message,Subject,Recipient,CarbonCopy,BlindCarbonCopy,TrialTime,TransCode  from  messagehistory where Status='pending' AND TrialTime<=10 order by Priority desc")
            If PendingMessage.Tables(0).Rows.Count < 1 Then
                Return
            End If
            With PendingMessage.Tables(0)
                Dim row As DataRow
                For index As Long = 0 To PendingMessage.Tables(0).Rows.Count - 1
                    row = PendingMessage.Tables(0).Rows(index)
                    SendWholeMailViaDotnetClass(Val(row("sysID")), row.Item("Message"), row.Item("Subject"), row.Item("Recipient"), row.Item("TransCode"), row.Item("CarbonCopy"), row.Item("BlindCarbonCopy"), Val(row("TrialTime")))
                    Application.DoEvents()
                    row = Nothing
                Next
            End With

        Catch ex As Exception
            GrabError(ex.Message, "")
        Finally
            CLVar.SendMailChecker = False
        End Try
    End Sub
    ''' <summary>
    ''' Sends one queued message through System.Net.Mail. Reaching the end of the Using block means
    ''' Send succeeded, and Status becomes 'success'. Any exception, whether from a malformed
    ''' address in the lists or a failed send, increments TrialTime, or marks the row 'failed' once
    ''' the passed count exceeds 10. A failed ping exits the Sub before the Catch and leaves the row
    ''' untouched.
    ''' </summary>
    Private Sub SendWholeMailViaDotnetClass(ByVal UID As Long, ByVal Message As String, ByVal Subject As String, ByVal Recipient As String, ByVal Transcode As String, ByVal CarbonCopy As String, ByVal BlindCarbonCopy As String, ByVal TrialTimes As Short)
        Try
            If Not Directory.Exists(CLVar.GlobalTempFolderPath) Then
                Directory.CreateDirectory(CLVar.GlobalTempFolderPath)
            End If

            Dim objMessage As New MailMessage()


            ' Each row is pinged again, so an unreachable host stops this row without counting a
            ' trial.
            If Not DoesPing(CLVar.SMTPAddress) Then Exit Sub
            Using objMessage
                Dim TransFile As DataSet
                With objMessage
                    TransFile = GenTool.DataSetData("select Attachment,extensionName,fileTranscode from messagefiles where TransCode='" & Replace(Transcode, "'", "''") & "'")

                    If Not TransFile Is Nothing AndAlso TransFile.Tables(0).Rows.Count > 0 Then
                        Dim Filename As String = ""
                        For col As Integer = 0 To TransFile.Tables(0).Rows.Count - 1
                            With TransFile.Tables(0).Rows(col)
                                ' The temp file name is fileTranscode followed by the stored
                                ' extension; for example, code "AB12" with ".pdf" gives
                                ' "AB12.pdf". Recipients therefore see the code-based name, not
                                ' the original one.
                                Filename = CLVar.GlobalTempFolderPath & Path.GetFileName(Trim(.Item(2)) & Trim(.Item(1)))
                                GenTool.Base64Decode(Filename, .Item(0))
                                ' Only a file that was actually written is attached; otherwise the
                                ' message goes out without it.
                                If File.Exists(Filename) Then
                                    Dim item As New System.Net.Mail.Attachment(Filename)
                                    objMessage.Attachments.Add(item)
                                End If
                            End With
                            Application.DoEvents()
                        Next
                    End If
                    TransFile.Dispose()

                    If CarbonCopy <> "" Then
                        Dim destination() As String


                        destination = CarbonCopy.Split(",")

                        For indexBC As Integer = 0 To destination.Length - 1
                            ' MailAddressCollection.Add parses the text and throws FormatException
                            ' for a malformed address, which sends the row to the retry branch.
                            .CC.Add(destination(indexBC))
                            Application.DoEvents()
                        Next
                    End If


                    If BlindCarbonCopy <> "" Then
                        Dim destination1() As String

                        destination1 = BlindCarbonCopy.Split(",")

                        For indexBCX As Integer = 0 To destination1.Length - 1
                            .Bcc.Add(destination1(indexBCX))
                        Next
                    End If
                    .BodyEncoding = System.Text.Encoding.Unicode

                    If Recipient <> "" Then
                        Dim destinations() As String


                        destinations = Recipient.Split(",")

                        For indexBC As Integer = 0 To destinations.Length - 1
                            .To.Add(destinations(indexBC))
                            Application.DoEvents()
                        Next
                    End If


                    ' The MailAddress constructor throws if CLVar.SMTPEmail is empty or malformed,
                    ' so every row would then take the retry branch.
                    Dim fromAddress As New MailAddress(CLVar.SMTPEmail)
                    ' DeliveryOptions is the class field, set only by SendMailViaDotNetWithThread;
                    ' until such a call it is None.
                    .DeliveryNotificationOptions = DeliveryOptions
                    .Sender = fromAddress
                    .From = fromAddress

                    .Subject = Subject
                    .Body = Message

                    Dim client As New SmtpClient
                    With client
                        .Host = CLVar.SMTPAddress
                        .Port = 25
                        .EnableSsl = True
                        .DeliveryMethod = SmtpDeliveryMethod.Network
                        .Credentials = New NetworkCredential(CLVar.SMTPUsername, CLVar.SMTPPassword)
                        .Send(objMessage)
                    End With
                End With
            End Using
            ' Reached only after Send returned without throwing.
            Dim SqlUpdate As String = "Update messagehistory set Status='success' where sysID=" & UID
            GenTool.ExecuteSQL(SqlUpdate)

        Catch ex As Exception
            If TrialTimes > 10 Then
                Dim SqlUpdate2 As String = "Update messagehistory set Status='failed' where sysID=" & UID
                GenTool.ExecuteSQL(SqlUpdate2)
            Else
                Dim SqlUpdate3 As String = "Update messagehistory set TrialTime=TrialTime+1 where sysID=" & UID
                GenTool.ExecuteSQL(SqlUpdate3)
            End If
        End Try

    End Sub

#Region "FTP Commands CMP"
    ''' <summary>
    ''' Treats a successful directory listing as a working connection; the trailing slash makes the
    ''' URL name a directory. Only the arrival of the response matters, so the listing is opened and
    ''' closed unread.
    ''' </summary>
    Public Function ConnectFTP(ByVal UrlAddress As String, Optional ByVal ftpUserID As String = "", Optional ByVal ftpPassword As String = "") As Boolean
        ' A blank or whitespace-only user or password is replaced by the LAN FTP defaults from
        ' CLVar; every FTP helper below does the same.
        If Trim(ftpUserID) = "" Then ftpUserID = CLVar.FTPLANUsername
        If Trim(ftpPassword) = "" Then ftpPassword = CLVar.FTPLANPassword
        Try
            Dim ftpRequest As FtpWebRequest = CType(FtpWebRequest.Create(New Uri(UrlAddress & "/")), FtpWebRequest)
            ftpRequest.UseBinary = True
            ftpRequest.Credentials = New NetworkCredential(ftpUserID, ftpPassword)
            ftpRequest.Method = WebRequestMethods.Ftp.ListDirectory

            Dim ftpResponse As WebResponse = ftpRequest.GetResponse()
            Dim stream As New StreamReader(ftpResponse.GetResponseStream())
            stream.Close()
            ftpResponse.Close()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Uploads a file with HTTP PUT and returns True only when every byte read from disk was
    ''' written and the server answered 201 Created; other success codes, such as 200 or 204, give
    ''' False. For example, a 5000-byte file goes out as 2024, 2024 and 952 bytes, totalling 5000 to
    ''' match FileLen.
    ''' </summary>
    Public Function UploadFileHTTP(ByVal filenamePath As String, ByVal UrlAddress As String, Optional ByVal ftpUserID As String = "", Optional ByVal ftpPassword As String = "") As Boolean
        If Trim(ftpUserID) = "" Then ftpUserID = CLVar.FTPLANUsername
        If Trim(ftpPassword) = "" Then ftpPassword = CLVar.FTPLANPassword
        Try

            Dim filename As String = filenamePath
            Dim FileLen As Long
            FileLen = My.Computer.FileSystem.GetFileInfo(filename).Length
            Dim strURL As String = UrlAddress
            Dim intProxyPort As String = "80"


            Dim oReq As System.Net.HttpWebRequest = DirectCast(WebRequest.Create(strURL), System.Net.HttpWebRequest)
            oReq.Credentials = New System.Net.NetworkCredential(ftpUserID, ftpPassword)
            ' Setting UseDefaultCredentials to True after Credentials makes HttpWebRequest
            ' authenticate as the current Windows user, replacing the name and password set on the
            ' line before.
            oReq.UseDefaultCredentials = True
            oReq.Method = "PUT"
            oReq.ContentLength = FileLen
            oReq.SendChunked = True
            oReq.Headers.Add("Translate: f")
            oReq.AllowWriteStreamBuffering = True


            ' grab Request stream for html upload
            Dim reqStm As Stream = Nothing
            Try
                ' If the request stream cannot be opened, the method returns False without asking
                ' for a response.
                reqStm = oReq.GetRequestStream()
            Catch err As Exception
                Return False
            End Try

            ' grab file and send to html stream
            Dim fs As New FileStream(filename, FileMode.Open, FileAccess.Read)
            ' The loop copies in 2024-byte blocks until Read returns 0 at end of file, counting
            ' the bytes sent for the final check.
            Dim bufferLen As Integer = 2024
            Dim bytes(bufferLen - 1) As Byte
            Dim n As Integer = 0
            Dim bTotalReadReqStream As Long = 0
            Do
                n = fs.Read(bytes, 0, bytes.Length)
                If n > 0 Then
                    bTotalReadReqStream += n
                    reqStm.Write(bytes, 0, n)
                    Application.DoEvents()
                    Continue Do
                End If
                Exit Do
            Loop
            reqStm.Close()
            reqStm.Dispose()
            reqStm = Nothing
            fs.Close()
            fs.Dispose()
            fs = Nothing


            Dim oResp As System.Net.HttpWebResponse = Nothing
            Dim status As HttpStatusCode


            oResp = Nothing
            ' GetResponse throws a WebException for 4xx and 5xx replies, which the outer Catch
            ' turns into False.
            oResp = DirectCast(oReq.GetResponse(), System.Net.HttpWebResponse)
            status = oResp.StatusCode
            oResp.Close()
            oResp = Nothing


            If bTotalReadReqStream = FileLen AndAlso status = System.Net.HttpStatusCode.Created Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception

            Return False
        End Try
    End Function
    ''' <summary>
    ''' Uploads with FTP in 2048-byte blocks. True means every block was written and the request
    ''' stream closed; the server's final reply is not read. A missing local file makes OpenRead
    ''' throw, giving False.
    ''' </summary>
    Public Function UploadFileFTP(ByVal filePath As String, ByVal UrlAddress As String, Optional ByVal ftpUserID As String = "", Optional ByVal ftpPassword As String = "") As Boolean
        If Trim(ftpUserID) = "" Then ftpUserID = CLVar.FTPLANUsername
        If Trim(ftpPassword) = "" Then ftpPassword = CLVar.FTPLANPassword
        Try
            Dim ftpfi As New IO.FileInfo(filePath)
            Dim NewRequest As FtpWebRequest = CType(FtpWebRequest.Create(New Uri(UrlAddress)), FtpWebRequest)
            NewRequest.Credentials = New NetworkCredential(ftpUserID, ftpPassword)
            NewRequest.KeepAlive = False
            NewRequest.Method = WebRequestMethods.Ftp.UploadFile
            NewRequest.UseBinary = True
            NewRequest.ContentLength = ftpfi.Length

            Dim buffLength As Integer = 2048
            Dim buff(buffLength - 1) As Byte
            Dim fs As IO.FileStream = ftpfi.OpenRead()
            Dim strm As IO.Stream = NewRequest.GetRequestStream()
            Dim contentLen As Integer = fs.Read(buff, 0, buffLength)
            Do While contentLen <> 0
                strm.Write(buff, 0, contentLen)
                contentLen = fs.Read(buff, 0, buffLength)
            Loop
            strm.Close()
            fs.Close()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Deletes one remote file. The reply text is read and discarded, and any FTP error, such as a
    ''' missing file, surfaces as an exception and gives False.
    ''' </summary>
    Public Function DeleteFileOnFTP(ByVal UrlAddress As String, Optional ByVal ftpUserID As String = "", Optional ByVal ftpPassword As String = "") As Boolean
        If Trim(ftpUserID) = "" Then ftpUserID = CLVar.FTPLANUsername
        If Trim(ftpPassword) = "" Then ftpPassword = CLVar.FTPLANPassword
        Try
            Dim request As FtpWebRequest = DirectCast(WebRequest.Create(New Uri(UrlAddress)), FtpWebRequest)
            request.Credentials = New NetworkCredential(ftpUserID, ftpPassword)
            request.KeepAlive = False
            request.Method = WebRequestMethods.Ftp.DeleteFile

            Dim result As String = String.Empty
            Dim response As FtpWebResponse = DirectCast(request.GetResponse(), FtpWebResponse)
            Dim size As Long = response.ContentLength
            Dim datastream As Stream = response.GetResponseStream()
            Dim sr As New StreamReader(datastream)
            result = sr.ReadToEnd()
            sr.Close()
            datastream.Close()
            response.Close()
            Return True

        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Creates one remote directory. A server refusal, for example because the directory already
    ''' exists, returns False, the same as a connection failure.
    ''' </summary>
    Public Function CreateFTPDirectory(ByVal UrlAddress As String, Optional ByVal ftpUserID As String = "", Optional ByVal ftpPassword As String = "") As Boolean
        If Trim(ftpUserID) = "" Then ftpUserID = CLVar.FTPLANUsername
        If Trim(ftpPassword) = "" Then ftpPassword = CLVar.FTPLANPassword
        Try
            Dim ftpRequest As FtpWebRequest = CType(FtpWebRequest.Create(New Uri(UrlAddress)), FtpWebRequest)
            ftpRequest.Method = WebRequestMethods.Ftp.MakeDirectory
            ftpRequest.UseBinary = True
            ftpRequest.Credentials = New NetworkCredential(ftpUserID, ftpPassword)
            Dim ftpResponse As FtpWebResponse = CType(ftpRequest.GetResponse(), FtpWebResponse)
            Dim stream As Stream = ftpResponse.GetResponseStream()
            stream.Close()
            ftpResponse.Close()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Renames the remote item at UrlAddress to newFilename; any refusal or connection error gives
    ''' False.
    ''' </summary>
    Public Function RenameFTPDirectory(ByVal newFilename As String, ByVal UrlAddress As String, Optional ByVal ftpUserID As String = "", Optional ByVal ftpPassword As String = "") As Boolean
        If Trim(ftpUserID) = "" Then ftpUserID = CLVar.FTPLANUsername
        If Trim(ftpPassword) = "" Then ftpPassword = CLVar.FTPLANPassword
        Try
            Dim ftpRequest As FtpWebRequest = CType(FtpWebRequest.Create(New Uri(UrlAddress)), FtpWebRequest)
            ftpRequest.Method = WebRequestMethods.Ftp.Rename
            ftpRequest.RenameTo = newFilename
            ftpRequest.UseBinary = True
            ftpRequest.Credentials = New NetworkCredential(ftpUserID, ftpPassword)
            Dim ftpResponse As FtpWebResponse = CType(ftpRequest.GetResponse(), FtpWebResponse)
            Dim stream As Stream = ftpResponse.GetResponseStream()
            stream.Close()
            ftpResponse.Close()
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Returns the names from a directory listing. Lines are joined with LF, the final LF is
    ''' removed, and the text is split again: "a.txt" and "b.txt" become "a.txt\nb.txt" and then
    ''' {"a.txt", "b.txt"}. An empty listing has no LF to remove, so Remove(-1, 1) throws and the
    ''' result is Nothing, the same as on a connection error.
    ''' </summary>
    Public Function GetFTPFileList(ByVal UrlAddress As String, Optional ByVal ftpUserID As String = "", Optional ByVal ftpPassword As String = "") As String()
        If Trim(ftpUserID) = "" Then ftpUserID = CLVar.FTPLANUsername
        If Trim(ftpPassword) = "" Then ftpPassword = CLVar.FTPLANPassword
        Dim sbresult As New StringBuilder()
        Try
            Dim ftpRequest As FtpWebRequest = CType(FtpWebRequest.Create(New Uri(UrlAddress & "/")), FtpWebRequest)
            ftpRequest.UseBinary = True
            ftpRequest.Credentials = New NetworkCredential(ftpUserID, ftpPassword)
            ftpRequest.Method = WebRequestMethods.Ftp.ListDirectory

            Dim ftpResponse As WebResponse = ftpRequest.GetResponse()
            Dim stream As New StreamReader(ftpResponse.GetResponseStream())

            Dim line As String = stream.ReadLine()
            Do Until line Is Nothing
                sbresult.Append(line)
                sbresult.Append(vbLf)
                line = stream.ReadLine()
            Loop
            sbresult.Remove(sbresult.ToString().LastIndexOf(ControlChars.Lf), 1)
            stream.Close()
            ftpResponse.Close()

            Return sbresult.ToString().Split(vbLf.ToCharArray())

        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Returns the size the server reports for the file, taken from the response's ContentLength.
    ''' Any failure returns 0, which looks the same as an empty file.
    ''' </summary>
    Public Function GetFTPFileSize(ByVal UrlAddress As String, Optional ByVal ftpUserID As String = "", Optional ByVal ftpPassword As String = "") As Long
        If Trim(ftpUserID) = "" Then ftpUserID = CLVar.FTPLANUsername
        If Trim(ftpPassword) = "" Then ftpPassword = CLVar.FTPLANPassword
        Dim fSize As Long = 0
        Try

            Dim sizeRequest As FtpWebRequest = DirectCast(WebRequest.Create(New Uri(UrlAddress)), FtpWebRequest)
            sizeRequest.Method = WebRequestMethods.Ftp.GetFileSize
            sizeRequest.UseBinary = True
            sizeRequest.Credentials = New NetworkCredential(ftpUserID, ftpPassword)

            Dim sizeResponse As FtpWebResponse = DirectCast(sizeRequest.GetResponse(), FtpWebResponse)
            Dim stream As Stream = sizeResponse.GetResponseStream()
            fSize = sizeResponse.ContentLength

            stream.Close()
            sizeResponse.Close()
            Return fSize
        Catch ex As Exception
            Return 0
        End Try

    End Function
    ''' <summary>
    ''' Same join-and-split as GetFTPFileList, but over the server's detailed listing lines, whose
    ''' format depends on the server and which are returned unparsed.
    ''' </summary>
    Private Function GetFTPFilesDetailList(ByVal UrlAddress As String, Optional ByVal ftpUserID As String = "", Optional ByVal ftpPassword As String = "") As String()
        If Trim(ftpUserID) = "" Then ftpUserID = CLVar.FTPLANUsername
        If Trim(ftpPassword) = "" Then ftpPassword = CLVar.FTPLANPassword
        Try

            Dim sbresult As New StringBuilder()
            Dim ftpRequest As FtpWebRequest = DirectCast(WebRequest.Create(New Uri(UrlAddress & "/")), FtpWebRequest)

            ftpRequest.Credentials = New NetworkCredential(ftpUserID, ftpPassword)
            ftpRequest.Method = WebRequestMethods.Ftp.ListDirectoryDetails
            Dim ftpResponse As WebResponse = ftpRequest.GetResponse()
            Dim stream As New StreamReader(ftpResponse.GetResponseStream())

            Dim line As String = stream.ReadLine()
            Do Until line Is Nothing
                sbresult.Append(line)
                sbresult.Append(vbLf)
                line = stream.ReadLine()
            Loop
            sbresult.Remove(sbresult.ToString().LastIndexOf(vbLf), 1)
            stream.Close()
            ftpResponse.Close()

            Return sbresult.ToString().Split(vbLf.ToCharArray())
        Catch ex As Exception
            Return Nothing
        End Try

    End Function


    ''' <summary>
    ''' Downloads to filePath in 2048-byte blocks. The local file is created, or truncated, before
    ''' the request is sent, so on any failure the Catch tries to delete it and ignores an error
    ''' from that delete. The Finally block only clears the local references.
    ''' </summary>
    Public Function DownloadFTPFile(ByVal filePath As String, ByVal UrlAddress As String, Optional ByVal ftpUserID As String = "", Optional ByVal ftpPassword As String = "") As Boolean
        If Trim(ftpUserID) = "" Then ftpUserID = CLVar.FTPLANUsername
        If Trim(ftpPassword) = "" Then ftpPassword = CLVar.FTPLANPassword
        Dim ftpStream As IO.Stream = Nothing
        Dim ftpReponse As FtpWebResponse = Nothing
        Dim outputStream As IO.FileStream = Nothing

        Try
            outputStream = New IO.FileStream(filePath, IO.FileMode.Create)

            Dim ftpRequest As FtpWebRequest
            ftpRequest = DirectCast(FtpWebRequest.Create(New Uri(UrlAddress)), FtpWebRequest)
            ftpRequest.Method = WebRequestMethods.Ftp.DownloadFile
            ftpRequest.UseBinary = True
            ftpRequest.Credentials = New NetworkCredential(ftpUserID, ftpPassword)

            ftpReponse = DirectCast(ftpRequest.GetResponse(), FtpWebResponse)

            ftpStream = ftpReponse.GetResponseStream()
            Dim cl As Long = ftpReponse.ContentLength
            Dim bufferSize As Integer = 2048
            Dim buffer(bufferSize - 1) As Byte
            Dim readCount As Integer
            readCount = ftpStream.Read(buffer, 0, bufferSize)

            Do While readCount > 0
                outputStream.Write(buffer, 0, readCount)
                readCount = ftpStream.Read(buffer, 0, bufferSize)
            Loop
            ftpStream.Close()
            outputStream.Close()
            ftpReponse.Close()
            Return True
        Catch ex As Exception
            'Delete File if Download Failed
            Try
                File.Delete(filePath)
            Catch ex1 As Exception
            End Try
            Return False
        Finally
            If Not ftpStream Is Nothing Then
                ftpStream = Nothing
            End If
            If Not outputStream Is Nothing Then
                outputStream = Nothing
            End If
            If Not ftpReponse Is Nothing Then
                ftpReponse = Nothing
            End If
        End Try
    End Function

#End Region


    ''' <summary>
    ''' Runs DownloadNow on a background thread. The caller gets no result, and errors are reported
    ''' through GrabError.
    ''' </summary>
    Public Sub DownloadDocFile()
        Dim msgThread As New Thread(AddressOf DownloadNow)
        msgThread.Start()
    End Sub
    ''' <summary>
    ''' Asks the web service for the current update file lists and downloads the server files into
    ''' serverfiles, copying each into newversion. It then downloads the client files into
    ''' clientfiles and pushes that folder to the LAN FTP server. The reply is split on "++++":
    ''' field 1 must be "success"; fields 2 and 3 hold server URLs and names, 4 the version, 6 and 7
    ''' client URLs and names, and 8 and 9 sizes. Field 5 is not read.
    ''' </summary>
    Private Sub DownloadNow()
        Dim response As Boolean
        Dim FinalFile As String = ""
        Try
            ' The query string carries fixed key and action values plus this installation's
            ' UniqueCode and current BlastVersion.
            Dim DownloadPath As String = "getfile2locations.php?GodRules=" & "YOUR_ACCESS_KEY" & "&ActionType=" & "Is54 vs 15-17" & "&UniqueCode=" & CLVar.UniqueCode & _
                "&blastversion=" & CLVar.BlastVersion
            Dim TextExtract As String = StringFromURL(CLVar.ConnectionPathWeb & DownloadPath)
            Dim Records() As String = Split(TextExtract, "++++")
            ' Fields up to index 9 are read below, so a reply with fewer fields that still passes
            ' this test ends in the outer Catch.
            If Records.Length <= 3 OrElse Records(1) <> "success" Then
                Return

            Else
                sSourcePath = Records(2)
                sDestinationPath = Records(3)
                ' Val parses the version text, and the resulting number is stored back as text,
                ' later placed unquoted into SQL: "12.5" stays 12.5, and non-numeric text becomes
                ' 0.
                sBlastVersion = Val(Records(4))
                cSourcePath = Records(6)
                cDestinationPath = Records(7)
                sFilesize = Records(8)
                cFilesize = Records(9)
            End If
            ' Source URLs and destination names are paired by position, so the i-th URL is saved
            ' under the i-th name. If the names list is shorter, an index error stops the loop
            ' part-way, and earlier files have already been replaced.
            Dim sList() As String = sDestinationPath.Split(",")
            Dim sToListArray() As String = sSourcePath.Split(",")
            For sListindex As Long = 0 To sToListArray.Length - 1
                ' An existing copy is deleted first, so a failed download leaves no old file at
                ' that path.
                FinalFile = CLVar.GlobalFolderPath & "serverfiles\" & sList(sListindex)
                If File.Exists(FinalFile) Then
                    File.Delete(FinalFile)
                End If
                sSourcePath = sToListArray(sListindex)
                My.Computer.Network.DownloadFile(sSourcePath, FinalFile)
                ' The copy in newversion overwrites any file of the same name.
                File.Copy(FinalFile, CLVar.GlobalFolderPath & "newversion\" & sList(sListindex), True)
            Next
            sList = cDestinationPath.Split(",")
            sToListArray = cSourcePath.Split(",")
            For sListindex As Long = 0 To sToListArray.Length - 1
                FinalFile = CLVar.GlobalFolderPath & "clientfiles\" & sList(sListindex)
                If File.Exists(FinalFile) Then
                    File.Delete(FinalFile)
                End If
                cSourcePath = sToListArray(sListindex)
                My.Computer.Network.DownloadFile(cSourcePath, FinalFile)
                ' Any failed download throws to the outer Catch, so response is True here only
                ' when every client file downloaded.
                response = True
            Next

            If response Then
                ' Without a LAN FTP address, the run stops after the downloads.
                If CLVar.FTPLANAddress = "" Then Return
                Try
                    Dim OrignallistFile() As String = Directory.GetFiles(CLVar.GlobalFolderPath & "\clientfiles")
                    For index As Integer = 0 To OrignallistFile.Length - 1
                        Dim keepsFile As String = System.IO.Path.GetFileName(OrignallistFile(index))
                        Dim fullFile As String = OrignallistFile(index)
                        Dim uploadFrom As String = CLVar.FTPLANAddress & "\clientfiles\" & keepsFile
                        If CLVar.GentoolWebClient.UploadFileFTP(fullFile, uploadFrom, CLVar.FTPLANUsername, CLVar.FTPLANPassword) Then
                            CLVar.GenTool.SaveInitialError(System.IO.Path.GetFileName(fullFile) & " --- success @ " & Now.ToString, "clientuploadlog.log")
                            ' The config version is updated only when the last file in the listing
                            ' uploads, whether or not earlier files did. Each upload result is
                            ' also logged to clientuploadlog.log.
                            If index = OrignallistFile.Length - 1 Then
                                GenTool.ExecuteSQL("Update config set VersionNumber=" & sBlastVersion & ",SystemNewVersion=SystemNewVersion+1")
                            End If
                        Else
                            CLVar.GenTool.SaveInitialError(System.IO.Path.GetFileName(fullFile) & " --- fail @ " & Now.ToString, "clientuploadlog.log")
                        End If
                        Application.DoEvents()
                    Next
                Catch ex As Exception

                End Try

            End If

        Catch ex As Exception
            GrabError(ex.Message, "Download now")
        End Try
    End Sub


    ''' <summary>
    ''' Copies the local tree under StartupPath\xhelp to the LAN FTP server, creating each subfolder
    ''' and uploading its files. The blank credentials make UploadFileFTP use the LAN defaults.
    ''' Upload results are not checked. A subfolder that has its own subfolders is passed to a
    ''' recursive call, which lists and uploads its files again to the same remote path before
    ''' descending.
    ''' </summary>
    Friend Sub DoCopyxHelp(ByVal sPath As String)
        Dim strDirectories As String() = Directory.GetDirectories(sPath)
        Dim strFiles As String() = Directory.GetFiles(sPath)
        For intFileIndex As Integer = 0 To strFiles.Length - 1
            ' HasDone is False only on the very first pass, which sends the start folder's files
            ' to the FTP root.
            If Not HasDone Then
                CLVar.GentoolWebClient.UploadFileFTP(strFiles(intFileIndex), CLVar.FTPLANAddress & "/" & System.IO.Path.GetFileName(strFiles(intFileIndex)), "", "")
            Else
                CLVar.GentoolWebClient.UploadFileFTP(strFiles(intFileIndex), CLVar.FTPLANAddress & getConnectedFolderxhelp(sPath).Replace("\", "/") & "/" & System.IO.Path.GetFileName(strFiles(intFileIndex)), "", "")

            End If

        Next intFileIndex

        HasDone = True

        For intDirIndex As Integer = 0 To strDirectories.Length - 1
            ' The remote folder path joins the address, a slash and the relative path, for example
            ' "\docs" for StartupPath\xhelp\docs.
            CLVar.GentoolWebClient.CreateFTPDirectory(CLVar.FTPLANAddress & "/" & Me.getConnectedFolderxhelp(strDirectories(intDirIndex)), "", "")


            'uploads the files
            strFiles = Directory.GetFiles(strDirectories(intDirIndex))
            For intFileIndex As Integer = 0 To strFiles.Length - 1
                CLVar.GentoolWebClient.UploadFileFTP(strFiles(intFileIndex), CLVar.FTPLANAddress & getConnectedFolderxhelp(strDirectories(intDirIndex)).Replace("\", "/") & "/" & System.IO.Path.GetFileName(strFiles(intFileIndex)), "", "")
            Next intFileIndex


            If Directory.GetDirectories(strDirectories(intDirIndex)).Length > 0 Then
                DoCopyxHelp(strDirectories(intDirIndex))
            End If
            Application.DoEvents()
        Next intDirIndex

    End Sub

    ''' <summary>
    ''' Strips the StartupPath\xhelp prefix by length. With StartupPath "C:\App", "C:\App\xhelp\img"
    ''' (16 characters) minus "C:\App\xhelp" (12) leaves the last 4, "\img". A path shorter than the
    ''' root gives a negative length, and Right throws.
    ''' </summary>
    Private Function getConnectedFolderxhelp(ByVal sPath As String) As String
        Dim strPath As String = Application.StartupPath & "\xhelp"
        Return Right(sPath, sPath.Length - strPath.Length)
    End Function

    ''' <summary>
    ''' Same tree copy as DoCopyxHelp, rooted at StartupPath\clientfiles and sharing its HasDone
    ''' flag. Once either method has run on an instance, the other uses relative paths from its own
    ''' first pass.
    ''' </summary>
    Friend Sub DoCopyFile(ByVal sPath As String)
        Dim strDirectories As String() = Directory.GetDirectories(sPath)

        Dim strFiles As String() = Directory.GetFiles(sPath)

        For intFileIndex As Integer = 0 To strFiles.Length - 1
            If Not HasDone Then
                CLVar.GentoolWebClient.UploadFileFTP(strFiles(intFileIndex), CLVar.FTPLANAddress & "/" & System.IO.Path.GetFileName(strFiles(intFileIndex)), "", "")
            Else
                CLVar.GentoolWebClient.UploadFileFTP(strFiles(intFileIndex), CLVar.FTPLANAddress & getConnectedFolder(sPath).Replace("\", "/") & "/" & System.IO.Path.GetFileName(strFiles(intFileIndex)), "", "")

            End If

        Next intFileIndex

        HasDone = True

        For intDirIndex As Integer = 0 To strDirectories.Length - 1
            CLVar.GentoolWebClient.CreateFTPDirectory(CLVar.FTPLANAddress & "/" & Me.getConnectedFolder(strDirectories(intDirIndex)), "", "")


            'uploads the files
            strFiles = Directory.GetFiles(strDirectories(intDirIndex))
            For intFileIndex As Integer = 0 To strFiles.Length - 1
                CLVar.GentoolWebClient.UploadFileFTP(strFiles(intFileIndex), CLVar.FTPLANAddress & getConnectedFolder(strDirectories(intDirIndex)).Replace("\", "/") & "/" & System.IO.Path.GetFileName(strFiles(intFileIndex)), "", "")
            Next intFileIndex


            If Directory.GetDirectories(strDirectories(intDirIndex)).Length > 0 Then
                DoCopyFile(strDirectories(intDirIndex))
            End If
            Application.DoEvents()
        Next intDirIndex

    End Sub

    ''' <summary>
    ''' With StartupPath "C:\App", "C:\App\clientfiles\img" (22 characters) minus
    ''' "C:\App\clientfiles" (18) leaves "\img", which callers turn into "/img".
    ''' </summary>
    Private Function getConnectedFolder(ByVal sPath As String) As String
        Dim strPath As String = Application.StartupPath & "\clientfiles"
        Return Right(sPath, sPath.Length - strPath.Length)

    End Function
End Class
