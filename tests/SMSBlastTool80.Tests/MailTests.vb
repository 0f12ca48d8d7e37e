' The e-mail jobs through the program's own forms against the local mail server that
' tests/mailserver.sh starts (postfix on localhost:25 with STARTTLS, dovecot POP3 on localhost:110,
' local domains only). Sending and reading are Premium-only and switched in config: each test begins
' behind those checks, its setup writing the edition and a registered UniqueCode as a passed
' registration check leaves them, and the SMTP fields and switches as System Setup saves them.
Public Class MailTests
    Const Box As String = "/var/mail/vhosts/"
    Private Shared AttachFile As String = ""

    ' Runs a test body on the test's thread, where TestSupport answers message boxes and a timer
    ' picks AttachFile in Attach File's dialog.
    <ThreadStatic> Private Shared Answerer As Timer
    Private Shared Sub OnUi(body As Action)
        StartAnswering()
        If Answerer Is Nothing Then
            Answerer = New Timer With {.Interval = 200, .Enabled = True}
            AddHandler Answerer.Tick, AddressOf Answer
        End If
        body()
    End Sub

    Private Shared Sub Answer(sender As Object, e As EventArgs)
        For Each f As FileAttachment In Application.OpenForms.OfType(Of FileAttachment).ToArray()
            If f.Visible AndAlso f.Tag Is Nothing Then
                f.Tag = "seen"      ' picked at the next tick, once the dialog is up
            ElseIf f.Visible Then
                f.lstFile.Items.Add(AttachFile)
                f.btnOk.PerformClick()
            End If
        Next
    End Sub

    Private Shared Sub Sql(text As String, ParamArray values As Object())
        Using cn As New System.Data.SqlServerCe.SqlCeConnection(CLVar._ConnectionString)
            cn.Open()
            Dim cmd = New System.Data.SqlServerCe.SqlCeCommand(text, cn)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' The rows of a table whose column col holds value.
    Private Shared Function Rows(table As String, col As String, value As String) As DataRow()
        Return CLVar.GenTool.DataSetData("select * from " & table).Tables(0).Select().Where(Function(r) r(col).ToString = value).ToArray()
    End Function

    Private Shared Function Status(subject As String) As String
        Return Rows("messagehistory", "Subject", subject).Select(Function(r) r("Status").ToString).FirstOrDefault()
    End Function

    Private Shared Function Count(user As String) As Integer
        Dim d As String = Box & user.Split("@"c)(1) & "/" & user.Split("@"c)(0) & "/new"
        Return If(Directory.Exists(d), Directory.GetFiles(d).Length, 0)
    End Function

    Private Shared Function InBox(user As String, text As String) As Boolean
        Dim d As String = Box & user.Split("@"c)(1) & "/" & user.Split("@"c)(0) & "/new"
        Return Directory.Exists(d) AndAlso Directory.GetFiles(d).Any(Function(f) File.ReadAllText(f).Contains(text))
    End Function

    ' Logs in as the administrator (sysadm/master) with config as described at the top.
    Private Shared Sub Start(sendMail As Boolean, readMail As Boolean, Optional fresh As Boolean = True)
        If fresh Then FreshDatabase()
        Dim login As New Login
        login.Show()
        Sql("Update config set UniqueCode=@p0, ServiceType=@p1, SMTPAddress=@p2, SMTPUsername=@p3, SMTPEmail=@p3, SMTPPassword=@p4, emailBlastSupport=@p5, emailReadSupport=@p6, FetchTaskSecond=5",
            "BLAST0000001", CLVar.GenTool.PasswordEncrypt("3", True), "localhost", "blast@blast.test", "blastpass", If(sendMail, 1, 0), If(readMail, 1, 0))
        login.txtUserName.Text = "sysadm"
        login.txtPassword.Text = "master"
        login.btnLogin.PerformClick()
        Assert.True(WaitFor(Function() frmGlobalSMSCenter.Visible, 20), "main window not shown")
        Assert.Equal(CLVar.GeneralToolVersionType.PremiumVersion, CLVar.ToolVersionType)
    End Sub

    ' Email System > Compose Mail, attach a file, Send Mail queues it (the sender is off).
    Private Shared Function Compose(subject As String, draft As Boolean, Optional priority As Integer = -1) As SendBulkMail
        frmGlobalSMSCenter.mnuMsgBlastEmail.PerformClick()
        Shown(Of GlobalBulkEmailCenter)().ToolComposeMail.PerformClick()
        Dim m As SendBulkMail = Shown(Of SendBulkMail)()
        AttachFile = Path.Combine(Path.GetTempPath(), "note.txt")
        File.WriteAllText(AttachFile, "attached " & subject)
        m.btnAttachment.PerformClick()
        m.txtTo.Text = "friend@blast.test"
        m.txtSubject.Text = subject
        m.txtBody.Text = "Body of " & subject
        If priority >= 0 Then m.cboPriority.SelectedIndex = priority
        If draft Then m.btnSaveDraft.PerformClick() Else m.btnSendMail.PerformClick()
        Return m
    End Function

    <Fact>
    Public Sub ComposeQueuesMailWithAttachmentAndSavesDraft()
        OnUi(Sub()
                 Start(False, False)
                 Dim s As String = "Queued " & Guid.NewGuid().ToString("N")
                 Compose(s, False).Close()
                 Assert.Contains("Message successfully queued", Seen)
                 Assert.Equal("pending", Status(s))
                 Assert.Equal("note.txt", Rows("messagefiles", "TransCode", Rows("messagehistory", "Subject", s)(0)("TransCode"))(0)("realFileName"))
                 s = "Draft " & Guid.NewGuid().ToString("N")
                 Compose(s, True).Close()
                 Assert.Equal("Draft", Status(s))
             End Sub)
    End Sub

    <Fact>
    Public Sub BackgroundSenderDeliversQueuedMailAndMarksItSent()
        OnUi(Sub()
                 Start(False, False)
                 Dim s As String = "Sent " & Guid.NewGuid().ToString("N")
                 Compose(s, False).Close()
                 Start(True, False, False)
                 Assert.True(WaitFor(Function() Status(s) = "success", 60), "not sent")
                 Assert.True(InBox("friend@blast.test", s), "not in the mailbox")
             End Sub)
    End Sub

    <Fact>
    Public Sub ReaderTakesMailIntoInboxReadMailOpensAttachmentAndReplies()
        OnUi(Sub()
                 Dim s As String = "Incoming " & Guid.NewGuid().ToString("N")
                 Using c As New Net.Mail.SmtpClient("localhost", 25) With {.EnableSsl = True, .Credentials = New Net.NetworkCredential("friend@blast.test", "friendpass")},
                       m As New Net.Mail.MailMessage("friend@blast.test", "blast@blast.test", s, "Hello")
                     m.Attachments.Add(New Net.Mail.Attachment(New MemoryStream(Text.Encoding.ASCII.GetBytes("report body")), "report.txt"))
                     c.Send(m)
                 End Using
                 Start(False, True)
                 Assert.True(WaitFor(Function() Status(s) = "success", 60), "not read")
                 frmGlobalSMSCenter.mnuMsgBlastEmail.PerformClick()
                 Shown(Of GlobalBulkEmailCenter)().ToolInbox.PerformClick()
                 Dim box As MailInbox = Shown(Of MailInbox)()
                 box.btnExecute.PerformClick()
                 box.grd.SelectedRow = box.grd.Rows.Cast(Of DataGridViewRow).First(Function(r) s.Equals(r.Cells(3).Value)).Index
                 GetType(Control).GetMethod("OnMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box.grd, {New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0)})
                 Dim read As Read_Mail = Shown(Of Read_Mail)()
                 Assert.Equal("Hello", read.txtBody.Text.Trim())
                 WaitFor(Function() read.Panel1.Controls.Count > 0, 10)
                 read.Panel1.Controls.OfType(Of NorvinixButton).First(Function(b) b.Text = "report.txt").PerformClick()
                 Assert.Equal("report body", File.ReadAllText(Shown(Of Object_Display)().File2Load))
                 box.ResendMsg.PerformClick()
                 Dim reply As SendBulkMail = Shown(Of SendBulkMail)()
                 Assert.Equal("friend@blast.test", reply.txtTo.Text)
                 Assert.Equal(s, reply.txtSubject.Text)
             End Sub)
    End Sub

    ' Picks the grid row whose Subject is subject, as a click on it does.
    Private Shared Sub Pick(grd As NorvinixGridView, subject As String)
        grd.SelectedRow = grd.Rows.Cast(Of DataGridViewRow).First(Function(r) subject.Equals(r.Cells(3).Value)).Index
    End Sub

    Private Shared Sub SendShown()
        Dim m As SendBulkMail = Shown(Of SendBulkMail)()
        m.btnSendMail.PerformClick()
        m.Close()
    End Sub

    ' Mail of the other box comes first, so sysIDs differ from the grid's row numbers. B goes out
    ' Very High and C High; a resend keeps each priority, and a stored 0 (none chosen) resends too.
    <Fact>
    Public Sub OutboxResendDeleteAndResendAndDeleteActOnTheChosenRow()
        OnUi(Sub()
                 Start(True, False)
                 Sql("insert into messagehistory (Message,Subject,Recipient,MsgType,Status,TransCode) values ('Hi','Received','friend@blast.test','inbox','success','IN1')")
                 Dim s As String() = {"A", "B", "C"}.Select(Function(x) "Out" & x & " " & Guid.NewGuid().ToString("N")).ToArray()
                 For i As Integer = 0 To 2
                     Compose(s(i), False, i - 1).Close()
                 Next
                 Assert.True(WaitFor(Function() s.All(Function(x) Status(x) = "success"), 60), "not sent")
                 Dim before As Integer = Count("friend@blast.test")
                 Shown(Of GlobalBulkEmailCenter)().ToolMessageHistory.PerformClick()
                 Dim box As MailOubox = Shown(Of MailOubox)()
                 box.btnExecute.PerformClick()
                 Pick(box.grd, s(0))
                 box.DeleteMsg.PerformClick()
                 Assert.Empty(Rows("messagehistory", "Subject", s(0)))
                 Assert.DoesNotContain(box.grd.Rows.Cast(Of DataGridViewRow), Function(r) s(0).Equals(r.Cells(3).Value))
                 Pick(box.grd, s(1))
                 box.ResendMsg.PerformClick()
                 SendShown()
                 Pick(box.grd, s(2))
                 box.ResendAndDeleteCurrentMsg.PerformClick()
                 SendShown()
                 Assert.True(WaitFor(Function() Count("friend@blast.test") >= before + 2 AndAlso Status(s(1)) = "success" AndAlso Status(s(2)) = "success", 60), "not resent")
                 Assert.Single(Rows("messagefiles", "TransCode", Rows("messagehistory", "Subject", s(1)).Single()("TransCode")))
                 Assert.Single(Rows("messagehistory", "Subject", s(2)))
                 Assert.Equal({5, 4}, {s(1), s(2)}.Select(Function(x) CInt(Rows("messagehistory", "Subject", x).Single()("Priority"))))
                 Sql("update messagehistory set Priority=0 where Subject=@p0", s(1))
                 box.btnExecute.PerformClick()
                 Pick(box.grd, s(1))
                 box.ResendMsg.PerformClick()
                 Dim again As SendBulkMail = Shown(Of SendBulkMail)()
                 Assert.Equal(-1, again.cboPriority.SelectedIndex)
                 again.Close()
                 Assert.Equal("inbox", Rows("messagehistory", "Subject", "Received").Single()("MsgType"))
             End Sub)
    End Sub

    <Fact>
    Public Sub InboxReplyDeleteAndResendAndDeleteActOnTheChosenRow()
        OnUi(Sub()
                 Start(True, False)
                 Sql("insert into messagehistory (Message,Subject,Recipient,MsgType,Status,TransCode) values ('Hi','Sent','friend@blast.test','outbox','success','OUT1')")
                 Dim s As String() = {"A", "B", "C"}.Select(Function(x) "In" & x & " " & Guid.NewGuid().ToString("N")).ToArray()
                 For Each x As String In s
                     Sql("insert into messagehistory (Message,Subject,Recipient,CarbonCopy,MsgType,Status,TransCode) values ('Hello',@p0,'friend@blast.test','','inbox','success',@p0)", x)
                 Next
                 Dim before As Integer = Count("friend@blast.test")
                 frmGlobalSMSCenter.mnuMsgBlastEmail.PerformClick()
                 Shown(Of GlobalBulkEmailCenter)().ToolInbox.PerformClick()
                 Dim box As MailInbox = Shown(Of MailInbox)()
                 box.btnExecute.PerformClick()
                 Pick(box.grd, s(0))
                 box.DeleteMsg.PerformClick()
                 Assert.Empty(Rows("messagehistory", "Subject", s(0)))
                 Pick(box.grd, s(1))
                 box.ResendMsg.PerformClick()
                 SendShown()
                 Pick(box.grd, s(2))
                 box.ResendAndDeleteCurrentMsg.PerformClick()
                 SendShown()
                 Assert.True(WaitFor(Function() Count("friend@blast.test") >= before + 2 AndAlso Status(s(1)) = "success" AndAlso Status(s(2)) = "success", 60), "not resent")
                 Assert.Equal({"inbox", "outbox"}, Rows("messagehistory", "Subject", s(1)).Select(Function(r) r("MsgType").ToString).OrderBy(Function(x) x))
                 Assert.Equal("inbox", Rows("messagehistory", "TransCode", s(1)).Single()("MsgType"))
                 Assert.Equal("outbox", Rows("messagehistory", "Subject", s(2)).Single()("MsgType"))
                 Assert.Single(Rows("messagehistory", "Subject", "Sent"))
             End Sub)
    End Sub

    <Fact>
    Public Sub ContactUsSends()
        OnUi(Sub()
                 Start(False, False)
                 Dim before As Integer = Count("inbox@support.example")
                 frmGlobalSMSCenter.mnuContactUs.PerformClick()
                 Dim f As Contact_Us = Shown(Of Contact_Us)()
                 f.txtFullName.Text = "Ada Tester"
                 f.txtTo.Text = "ada@blast.test"
                 f.txtSubject.SelectedIndex = 4
                 f.txtBody.Text = "Hello support"
                 Seen.Clear()
                 f.btnSend.PerformClick()
                 Assert.Contains("Thanks, you have submitted your message to the server", Seen)
                 Assert.True(WaitFor(Function() Count("inbox@support.example") > before, 20))
             End Sub)
    End Sub

    <Fact>
    Public Sub SystemSetupSmtpTestReportsSuccessAndWrongPassword()
        OnUi(Sub()
                 Start(False, False)
                 frmGlobalSMSCenter.mnuHomeSysSetup.PerformClick()
                 Dim f As System_Setup = Shown(Of System_Setup)()
                 Assert.True(WaitFor(Function() f.txtDisplayedEmail.Text <> "" AndAlso f.txtSMPTPassword.Text <> "", 10), "config not loaded")
                 Seen.Clear()
                 f.btnTestEmail.PerformClick()
                 f.txtSMPTPassword.Text = "wrong"
                 f.btnTestEmail.PerformClick()
                 Assert.Equal({"Test mail was sent to blast@blast.test", "Test mail was not sent, please check the SMTP settings"}, Seen.ToArray())
                 f.Close()
             End Sub)
    End Sub
End Class
