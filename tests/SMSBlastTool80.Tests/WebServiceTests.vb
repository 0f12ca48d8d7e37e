' Jobs that go through the SMS web service, run against its stand-in (stubs/SmsWebService, started by
' tests/run.sh on 127.0.0.1:8089; out/settings.xml points the program at it). Billing there answers
' unpaid; only a test's own POST /test/credit gives an account credit. Accounts are made through
' Help->Register (WebRegistration), the real path to a registered copy.
Public Class WebServiceTests
    Implements IDisposable
    ' The stand-in's test endpoints, on the server settings.xml names.
    Shared ReadOnly Service As String = New Uri(New Uri(CLVar.GenTool.MakeLink()), "/test/").ToString()

    ' A first start logged in as sysadm, then a new web account through Help->Register (routes from the
    ' server); returns the account's web username (password "secret1").
    Friend Shared Function Registered() As String
        Dim user As String = "u" & Guid.NewGuid().ToString("N").Substring(0, 10)
        Dim f = ToolsTests.Open(Of WebRegistration)()
        Assert.True(WaitFor(Function() f.cboRoute.Items.Count = 2), "routes")
        f.cboRoute.SelectedIndex = 1
        f.txtUsername.Text = user : f.txtPassword.Text = "secret1" : f.txtReTypePassword.Text = "secret1"
        f.txtCompName.Text = "Acme" : f.txtContactPhone.Text = "08031234567" : f.txtContactEmail.Text = user & "@acme.example"
        f.txtpasswordHint.Text = "pet" : f.dptDOB.Text = "1980-05-04"
        ' The registration slip is closed with its own Close button; the main window takes input again.
        Dim slip As Print_Preview = Nothing
        Dim t As New Timer With {.Interval = 150, .Enabled = True}
        AddHandler t.Tick, Sub()
                               Dim p = Application.OpenForms.OfType(Of Print_Preview).FirstOrDefault(Function(x) x.Visible)
                               If p Is Nothing Then Return
                               If p IsNot slip Then slip = p : Return ' its modal loop begins after this tick
                               p.NorvinixButton1.PerformClick()
                           End Sub
        f.btnUpload.PerformClick()
        t.Dispose()
        Assert.True(f.IsDisposed, String.Join("; ", Seen))
        Assert.NotNull(slip)
        Assert.True(MoreVariables.frmGlobalSMSCenter.Enabled, "main window left disabled")
        Return user
    End Function

    ' A form opened as the menu handlers open it, on the current state.
    Friend Shared Function Opened(Of T As {Form, New})() As T
        Dim f As New T With {.MdiParent = MoreVariables.frmGlobalSMSCenter}
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ' The test's own payment: the stand-in gives the account credit.
    Friend Shared Sub GiveCredit(ByVal qty As Integer)
        Using c As New Net.WebClient
            c.UploadString(Service & "credit?uniqueCode=" & CLVar.UniqueCode & "&qty=" & qty, "")
        End Using
    End Sub

    ' The sends the stand-in accepted for this account (its outbox).
    Friend Shared Function Sent() As DataTable
        Dim ds As New DataSet
        Using c As New Net.WebClient
            ds.ReadXml(New StringReader(c.DownloadString(Service & "sent?uniqueCode=" & CLVar.UniqueCode)))
        End Using
        Return ds.Tables(0)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Cleanup()
    End Sub

    Friend Shared Sub Cleanup()
        Answer = DialogResult.OK
        CloseDialogs = False
        For Each f In MoreVariables.frmGlobalSMSCenter.MdiChildren : f.Dispose() : Next
        MoreVariables.frmGlobalSMSCenter.Hide()
    End Sub

    <Fact>
    Public Sub RegisterThenModifyTheWebAccount()
        Dim user = Registered()
        Assert.Equal(user, Value("select WebUserName from config"))
        Assert.Equal(CLVar.UniqueCode, Value("select UniqueCode from config"))
        Assert.NotEqual("111111111111", CLVar.UniqueCode)

        ' Retrieve then Update, twice: the security question and the password hint each stay in their own place.
        Dim m = Opened(Of WebRegistrationModify)()
        For Each pw In {"secret1", "secret2"}
            m.txtUsername1.Text = user : m.txtPassword1.Text = pw
            m.btnRetrieve.PerformClick()
            Assert.True(WaitFor(Function() m.txtCompName.Text <> ""), m.lblHoverControl.Text)
            Assert.Equal("pet", m.txtpasswordHint.Text)
            Assert.Equal(If(pw = "secret1", "", "Mother maiden "), m.ddlsQuestion.Text)
            m.txtCompName.Text = "Acme Two" : m.ddlsQuestion.Text = "Mother maiden "
            m.txtUsername.Text = user : m.txtPassword.Text = "secret2" : m.txtReTypePassword.Text = "secret2"
            Seen.Clear() : m.btnUpload.PerformClick()
            Assert.Contains("Account Updated Succesfully", Seen) ' the status label follows the hint box's focus
            Assert.Equal("Acme Two", Value("select RegisteredCompanyName from config"))
        Next

        ' Without the configuration right Retrieve is disabled, and Enter in the password box retrieves nothing either.
        CLVar.SystemConfigRight = False
        m = Opened(Of WebRegistrationModify)()
        CLVar.SystemConfigRight = True
        m.txtUsername1.Text = user : m.txtPassword1.Text = "secret2"
        AddressBookTests.Raise(m.txtPassword1, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
        Assert.False(WaitFor(Function() m.txtCompName.Text <> "", 3), m.lblHoverControl.Text)
    End Sub

    ' Activate Existing Account on another start, then Help's lost-password forms.
    <Fact>
    Public Sub ActivateExistingAccountAndRecoverItsPassword()
        Dim user = Registered()
        Dim code = CLVar.UniqueCode
        Dim a = ToolsTests.Open(Of ActivateOldUser)() ' another first start
        Assert.Equal("111111111111", Value("select UniqueCode from config"))
        a.txtUsername.Text = user : a.txtPassword.Text = "wrong"
        a.btnUpload.PerformClick()
        Assert.Equal("Invalid username or password", Seen.Last())
        a.txtPassword.Text = "secret1"
        a.btnUpload.PerformClick()
        Assert.Contains("Existing Account Was Successfully Activated", Seen)
        Assert.Equal(code, Value("select UniqueCode from config"))

        Dim f As New ForgottenWebPassword
        f.Show()
        f.txtusername.Text = user : f.txtpasswordHint.Text = "pet" : f.dptDOB.Text = "1980-05-04"
        f.btnConnect.PerformClick()
        Assert.Equal("Username: " & user & "  Password: secret1", f.lblNotice.Text)
        f.Dispose()

        Dim r As New resetpassword
        r.Show()
        Seen.Clear()
        r.txtemail.Text = "other@acme.example" ' refused by the service: the local login stays
        r.btnresetPassword.PerformClick()
        Assert.DoesNotContain("Reset was successful, username: sysadm, password: master", Seen)
        r.txtemail.Text = user & "@acme.example"
        r.btnresetPassword.PerformClick()
        Assert.StartsWith("Your new web password is", Sent().Rows(0)("Message"))
        Assert.Equal("Reset was successful, username: sysadm, password: master", Seen.Last())
    End Sub
    <Fact>
    Public Sub GetBalanceOnSendSmsShowsTheAccountsCredit()
        Registered()
        Dim f = Opened(Of Send_SMS)()
        f.btnLogin.PerformClick()
        Assert.True(WaitFor(Function() f.Text = "Balance: 0 SMS unit(s)" AndAlso f.btnLogin.Enabled), f.Text)
        GiveCredit(7)
        f.btnLogin.PerformClick()
        Assert.True(WaitFor(Function() f.Text = "Balance: 7 SMS unit(s)"), f.Text)
        Assert.Equal(7, CLVar.QtyLeft)
    End Sub

    ' Bulk SMS (Send_SMS -> StartDirectBlast) and Single SMS, as far as the stand-in's billing lets them.
    Private Shared Function Blast(ByVal bulk As Boolean, ByVal mobiles As String, ByVal text As String) As StartDirectBlast
        Dim before = Application.OpenForms.OfType(Of StartDirectBlast).Count()
        If bulk Then
            Dim f = Opened(Of Send_SMS)()
            f.txtmobile.Text = mobiles : f.txtmsg.Text = text : f.txtName.Text = "Acme" : f.chkFormatWithZip.Checked = False
            f.btnDirectSMSBlast.PerformClick()
        Else
            Dim f = Opened(Of Send_Single_SMS)()
            f.txtmobile.Text = mobiles : f.txtmsg.Text = text : f.txtName.Text = "Acme" : f.chkFormatWithZip.Checked = False
            f.btnSMS.PerformClick()
        End If
        If Application.OpenForms.OfType(Of StartDirectBlast).Count() = before Then Return Nothing
        Dim b = Application.OpenForms.OfType(Of StartDirectBlast).Last()
        Dim n = Seen.Count
        b.btnContinue.PerformClick()
        Assert.True(WaitFor(Function() b.btnContinue.Enabled AndAlso Seen.Count > n), "blast did not end")
        Return b
    End Function

    <Fact>
    Public Sub BulkAndSingleSmsAreRefusedWithoutMessageOrCredit()
        Registered()
        Answer = DialogResult.Yes
        For Each bulk In {True, False}
            Assert.Null(Blast(bulk, "08031111111,08032222222", ""))
            Assert.Equal("You have not entered message body", Seen.Last())
            Assert.NotNull(Blast(bulk, "08031111111,08032222222", "Hello"))
            Assert.StartsWith("Insufficient credit: this message needs 2", Seen(Seen.Count - 2))
        Next
        Assert.Equal("0", Value("select count(*) from draft where Status<>'pending'"))
        Assert.Equal(0, Sent().Rows.Count)
    End Sub

    <Fact>
    Public Sub BulkAndSingleSmsAreSentWithCredit()
        Registered()
        GiveCredit(10) ' the test pays for the messages
        Answer = DialogResult.Yes
        Blast(True, "08031111111,08032222222", "Hello all")
        Blast(False, "08033333333", "Hello one")
        Assert.Equal("0", Value("select count(*) from draft where Status<>'success'"))
        Dim t = Sent()
        Assert.Equal(2, t.Rows.Count)
        Assert.Equal("08031111111,08032222222", t.Rows(0)("Mobile"))
        Assert.Equal("Hello one", t.Rows(1)("Message"))
        ' With 2 a cycle saved in System Setup, three numbers go in two sends of 2 and 1.
        CLVar.GenTool.ExecuteSQL("update config set BlastOnce=2")
        Assert.True(LoginAsAdmin())
        Blast(True, "08034444444,08035555555,08036666666", "Hello batch")
        t = Sent()
        Assert.Equal(4, t.Rows.Count)
        Assert.Equal("08034444444,08035555555", t.Rows(2)("Mobile"))
        Assert.Equal("08036666666", t.Rows(3)("Mobile"))
    End Sub
    ' Schedule Message: refused unpaid, scheduled with credit; Get Server Time; Edit Schedule lists and deletes it.
    <Fact>
    Public Sub ScheduleMessageThenEditTheSchedule()
        Registered()
        Answer = DialogResult.Yes
        Dim f = Opened(Of Schedule_Message)()
        f.btnGetServerDate.PerformClick()
        Assert.StartsWith(Format(Now, "yyyy-MM-dd"), f.txtWebTime.Text)
        f.txtmobile.Text = "08031111111" : f.txtmsg.Text = "Meeting at noon" : f.txtName.Text = "Acme" : f.chkFormatWithZip.Checked = False
        f.schDate.Text = Format(Now.AddDays(1), "yyyy-MM-dd")
        f.btnSMS.PerformClick()
        Assert.StartsWith("Insufficient credit", Seen.Last())
        GiveCredit(5) ' the test pays for the message
        f.btnSMS.PerformClick()
        Assert.Equal("Message successfully scheduled", Seen.Last())
        Assert.Equal("schedule-success", Value("select Status from draft where ReportLocation='Schedule'"))
        Assert.Equal("scheduleMessage", Sent().Rows(0)("Method"))

        f.btnModify.PerformClick()
        Dim e = Application.OpenForms.OfType(Of frmfetchSchedule).Last()
        e.btnExecute.PerformClick()
        Assert.Equal(1, e.grd.RowCount)
        Assert.Equal("Meeting at noon", e.grd.Rows(0).Cells(6).Value)
        e.mnuDeleteMessage.PerformClick()
        Assert.Equal("Record was deleted successfully", Seen.Last())
        e.btnExecute.PerformClick()
        Assert.Equal(0, e.grd.RowCount)
        e.Dispose()
    End Sub
    ' System Utilities: Connect, Complete DB Upload (refused until the DB-Net subscription is paid), Compare DB,
    ' Download Net Backup; Empty All DB Net stops at the registration check, which the stand-in refuses.
    <Fact>
    Public Sub SystemUtilitiesBackUpTheAddressBookOnTheNet()
        Registered()
        CLVar.GenTool.ExecuteSQL("insert into addressgroup (TransCode,GroupName) values ('g1','Staff')")
        CLVar.GenTool.ExecuteSQL("insert into addressbook (TransCode,Surname,Mobile,GroupID) values ('c1','Ade','08031111111','g1')")
        CLVar.GenTool.ExecuteSQL("insert into addressbook (TransCode,Surname,Mobile,GroupID) values ('c2','Bola','08032222222','g1')")
        Answer = DialogResult.Yes
        Dim u = Opened(Of X_Utilities)()
        u.btnConnectUpload.PerformClick()
        Assert.True(u.btnUploadNow.Enabled)
        u.btnUploadNow.PerformClick()
        Assert.StartsWith("SERVER RETURNS~~~Insufficient credit", Seen.Last())
        GiveCredit(500) ' the test pays for the subscription
        u.btnUploadNow.PerformClick()
        Assert.Contains("Your subscription was successful, you may now continue", Seen)
        Assert.Equal("Successful", u.lblMsgUpload.Text)
        Assert.Equal("0", Value("select count(*) from uploadtable"))

        u.btnCompare.PerformClick()
        Dim c = Application.OpenForms.OfType(Of CompareDatabase).Last()
        c.btnSave.PerformClick()
        Assert.Equal("02", c.grd.Rows(1).Cells(2).Value)
        Assert.Equal("0", c.grd.Rows(1).Cells(3).Value.ToString())

        u.btnConnectEmpty.PerformClick()
        u.btnEmpty.PerformClick()
        Assert.Equal("You have not registered for this aspect of the tool, please contact the vendor", Seen.Last())

        CLVar.GenTool.ExecuteSQL("delete from addressbook")
        u.NorvinixButton2.PerformClick()
        Dim d = Application.OpenForms.OfType(Of DbNetDownload).Last()
        CloseDialogs = True ' no backup first
        d.btnDownload.PerformClick()
        Assert.True(WaitFor(Function() Seen.Contains("Database restore was  successful")))
        CloseDialogs = False
        Assert.Equal("2", Value("select count(*) from addressbook"))
    End Sub

    <Fact>
    Public Sub RechargeCardsAreSentWithCredit()
        Registered()
        GiveCredit(5) ' the test pays for the messages
        Answer = DialogResult.Yes
        Dim f = Opened(Of Send_Recharge_Card)()
        f.txtName.Text = "Acme"
        f.grd.Rows.Add("08031111111", "1234-5678", "100", "ade@acme.example")
        f.btnSMS.PerformClick()
        Dim b = Application.OpenForms.OfType(Of StartDirectBlast).Last()
        b.btnContinue.PerformClick()
        Assert.True(WaitFor(Function() Value("select Status from draft where ReportLocation='rechargecard'") = "success"))
        Assert.Equal("Enter 1234-5678 to recharge, receipt: ade@acme.example 100", Sent().Rows(0)("Message"))
    End Sub

    ' SMS Blast Tools Update: the server offers a newer version; its file is downloaded into newversion\.
    <Fact>
    Public Sub ToolsUpdateDownloadsTheNewVersion()
        Registered()
        ' The vendor publishes version 5 on the server (the stand-in's updates table), withdrawn at the end.
        Dim publish = Sub(sql As String)
                          Using c As New System.Data.SqlServerCe.SqlCeConnection("Data Source=" & Path.Combine(Application.StartupPath, "SmsWebService.db")), q As New System.Data.SqlServerCe.SqlCeCommand(sql, c)
                              c.Open()
                              q.Parameters.AddWithValue("@v", CLVar.BlastVersion + 1)
                              q.Parameters.AddWithValue("@b", Convert.ToBase64String(Text.Encoding.ASCII.GetBytes("new")))
                              q.ExecuteNonQuery()
                          End Using
                      End Sub
        publish("insert into updates (Version, FileBody, Message, FileName) values (@v, @b, 'Version 5 is out|notes.txt', 'notes.txt')")
        MoreVariables.frmGlobalSMSCenter.SMSBlastToolsUpdateToolStripMenuItem.PerformClick()
        Dim d = Application.OpenForms.OfType(Of frmDownloadUpdate).Last()
        Assert.Equal("notes.txt", d.smsBlastDownloader.txtFilesToDownload.Text)
        d.smsBlastDownloader.btnDownload.PerformClick()
        Dim got As String = Path.Combine(Application.StartupPath, "newversion", "notes.txt")
        Assert.Equal("new", File.ReadAllText(got))
        File.Delete(got)
        File.Delete(Path.Combine(Application.StartupPath, "updates", "notes.txt"))
        publish("delete from updates where Version=@v and FileBody=@b")
    End Sub
End Class
