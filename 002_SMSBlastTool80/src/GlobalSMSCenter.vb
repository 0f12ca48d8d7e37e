' The main MDI window for the tool. Most menu and toolbar clicks create a child form, parent it
' here and show it. When the window is first shown it offers registration, starts a one-second
' idle-lock timer and a five-second download timer, and can open a bulk-SMS form listing today's
' birthdays using a query written for the configured database. The lock timer counts down the
' shared CLVar.NumberReady, which key presses, wheel turns and horizontal mouse movement reset to
' CLVar.AutoSwitchTime. The same tick turns CLVar.filepathDownloadA into an update balloon, and a
' licence routine moves a stored config state between fresh, graceperiod, nograceperiod and
' registered.
Imports System.Threading
Public Class GlobalSMSCenter
    Dim Notdone As Short = 0
    ''' <summary>
    ''' Mouse X position sampled on each lock-timer tick. Only a change in X counts as activity, so
    ''' purely vertical mouse movement does not restart the idle countdown.
    ''' </summary>
    Dim MouseLocation As Integer = 0
    Dim checkCounter As Long = 0
    Dim downloadCounter As Integer = 0
    Dim smsBlastCounter As Short = 0
    Friend WithEvents TimerAutoSwitch As New System.Windows.Forms.Timer
    Friend WithEvents Timer4Download As New System.Windows.Forms.Timer
    Dim thBlastPhone As Thread
    ''' <summary>
    ''' Re-entry guard for SubCompleteCode. While it is True, a second call returns at once instead
    ''' of running the modules again.
    ''' </summary>
    Dim HasStartGroupFunctionas As Boolean
    Dim thuploadUpdate As Thread

    Public Sub New()
        InitializeComponent()
        AddHandler mnuHomeLogOut.Click, AddressOf mnuHomeLogOut_Click
        ' The download timer's tick handler is attached here by hand rather than through a Handles
        ' clause.
        AddHandler Timer4Download.Tick, AddressOf Timer4Download_Tick
    End Sub

    Private Sub GlobalSMSCenter_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' After the form has closed, this launches TransportFiles.exe from the startup folder and
        ' then ends the whole application, including any other open forms.
        CLVar.GenTool.OpenUrFile(Application.StartupPath + "\TransportFiles.exe")
        Application.Exit()
    End Sub
    Private Sub GlobalSMSCenter_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Answering No cancels the close, so the window stays open and the timers keep running.
        If MessageBox.Show("Are you sure you want to close this application", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            e.Cancel = True
        End If
    End Sub
    Private Sub mnuHomeExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHomeExit.Click
        CloseApplicationQuick()
    End Sub
    Private Sub mnuHomeSysSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHomeSysSetup.Click
        ' This pattern repeats in every menu handler below: a new instance is created on each
        ' click, so repeated clicks open several copies, and any exception while building or
        ' showing the child is swallowed with no message.
        Try
            Dim x As New System_Setup
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub mnuHomeSysSecurity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHomeSysSecurity.Click
        Try
            ' The user's SystemConfigRight flag decides between the full user administration form
            ' and the restricted one.
            If CLVar.SystemConfigRight Then
                Dim x As New X_Users
                x.MdiParent = Me
                x.Show()
            Else
                Dim x As New Normal_Users
                x.MdiParent = Me
                x.Show()
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub mnuHomeWebSecurity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHomeWebSecurity.Click
        Try
            Dim x As New WebRegistrationModify
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub mnuAddGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAddGroup.Click
        Try
            ' This handler and the address book handler below open the same AddressBook form.
            Dim x As New AddressBook
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try

    End Sub
    Private Sub mnuAddBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAddBook.Click
        Try
            Dim x As New AddressBook
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try

    End Sub
    Private Sub mnuNetProvider_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNetProvider.Click
        Try
            Dim x As New NetworkProviders
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub mnuMobileGenerator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMobileGenerator.Click
        Try
            Dim x As New Mobile_Generator
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try

    End Sub
    Private Sub mnuMobileExtrator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMobileExtrator.Click
        Try
            Dim x As New Mobile_Extractor
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub mnuManageContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuManageContact.Click
        Try
            Dim x As New CheckDuplicate
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub mnuAboutUs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAboutUs.Click
        ' This goes through the My.Forms default instance via LoadForms, unlike the other menu
        ' items, which construct a fresh form each time.
        CLVar.GenTool.LoadForms(My.Forms.AboutTheBox, Me)
    End Sub
    Private Sub mnuHelpHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpHelp.Click
        CLVar.GenTool.OpenUrFile(Application.StartupPath + "\WebClient.pdf")

    End Sub
    Private Sub mnuContactUs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuContactUs.Click
        Try
            Dim x As New Contact_Us
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub GlobalSMSCenter_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ' A UniqueCode equal to this fixed value is treated as an unregistered copy. The
            ' registration dialog is modal, so the remaining startup steps wait until it closes.
            If CLVar.UniqueCode = "111111111111" Then
                If MessageBox.Show("You have not registered a copy of SMS Blast Tool 8.0.Do you want to register now", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    Dim x As New WebRegistration
                    x.ShowDialog()
                End If
            End If
            ' An AutoSwitchTime of 0 turns the idle lock off. Otherwise the timer ticks once per
            ' second, so AutoSwitchTime is in effect a number of seconds. For example, 300 locks
            ' the window after about 301 idle ticks, as the counter runs from 300 down to -1.
            If CLVar.AutoSwitchTime = 0 Then
                TimerAutoSwitch.Enabled = False
                ToolProtect.Text = "  Protection Off"
            Else
                TimerAutoSwitch.Enabled = True
                TimerAutoSwitch.Interval = 1000
                TimerAutoSwitch.Start()
                ToolProtect.Text = "  Protection ON"
            End If

            ' Every step here sits inside one Try. If an earlier step throws, such as the
            ' registration dialog, these timers are never started and the user sees only the
            ' generic error message.
            Timer4Download.Interval = 5000
            Timer4Download.Enabled = True
            Timer4Download.Start()
            lblScrollMsg.Text = CLVar.GlobalDisplayMsg
            CLVar.GenTool.FreezeControl(Me)
            'Send Greeting Birthday
            If CLVar.AlertOnBirthDay Then
                Dim totalBirthDay As Long
                ' Each branch matches month and day only, ignoring the year. The ODBC branch uses
                ' date_format '%m-%d'. The SQL Server branches take the first five characters of
                ' style 101 (mm/dd/yyyy), so a DOB in March on the 7th yields "03/07". The
                ' fallback uses format 'mm-dd'.
                If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 Or CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Then
                    ' Val turns the scalar into a number. An empty or non-numeric result becomes
                    ' 0, so no birthday prompt appears.
                    totalBirthDay = Val(CLVar.GenTool.getSingleValue("Select count(GroupID) from addressbook where date_format(DOB,'%m-%d')=date_format(now(),'%m-%d')"))
                ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_MSSQL Then
                    totalBirthDay = Val(CLVar.GenTool.getSingleValue("Select count(GroupID) from addressbook where convert(varchar(5), DOB, 101)=convert(varchar(5), getdate(), 101)"))
                ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.SQL_Server_Compact_Edition Then
                    totalBirthDay = Val(CLVar.GenTool.getSingleValue("Select count(GroupID) from addressbook where convert(nvarchar(5), DOB, 101)=convert(nvarchar(5), getdate(), 101)"))
                Else
                    totalBirthDay = Val(CLVar.GenTool.getSingleValue("Select count(GroupID) from addressbook where format(DOB,'mm-dd')=format(now(),'mm-dd')"))
                End If
                If totalBirthDay > 0 Then
                    If MessageBox.Show("You have " & totalBirthDay & " person(s) celebrating his/her/their birth day today,do you want to send good will message(s) to him/her/them", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        ' This form gets no MdiParent, so it opens as a separate top-level window.
                        ' It is shown first, and its grid query and fill are set afterwards.
                        Dim x As New AddressBookIMport
                        x.SendToType = CLVar.SendTypeForm.BulkSMS
                        x.IsBirthDay = True
                        x.cboSearchGruop.Enabled = False
                        x.Show()
                        ' These branches repeat the count query's date filters while also
                        ' selecting the name and mobile columns. Name concatenation uses concat,
                        ' +, or & to suit each database.
                        If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 Or CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Then
                            x.grd.CommandText = "Select  GroupID,concat(Surname , ' ' , Othernames) as CompleteName, Mobile,DOB from addressbook where date_format(DOB,'%m-%d')=date_format(now(),'%m-%d')"
                        ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_MSSQL Then
                            x.grd.CommandText = "Select  GroupID,Surname + ' ' + Othernames as CompleteName, Mobile,DOB from addressbook where  convert(varchar(5), DOB, 101)=convert(varchar(5), getdate(), 101)"
                        ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.SQL_Server_Compact_Edition Then
                            x.grd.CommandText = "Select  GroupID,Surname + ' ' + Othernames as CompleteName, Mobile,DOB from addressbook where  convert(nvarchar(5), DOB, 101)=convert(nvarchar(5), getdate(), 101)"
                        Else
                            x.grd.CommandText = "Select  GroupID,Surname & ' ' & Othernames as CompleteName, Mobile,DOB from addressbook where format(DOB,'mm-dd')=format(now(),'mm-dd')"
                        End If
                        ' FillGrid runs only after CommandText is set, so the grid loads just the
                        ' birthday rows rather than the form's default query.
                        x.grd.FillGrid()

                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("Error occured please try again", "Error", MessageBoxButtons.OK)
        End Try


    End Sub
    Private Sub mnnuBulkSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnnuBulkSMS.Click
        Try
            Dim x As New Send_SMS
            x.MdiParent = Me
            ' False opens the bulk-SMS form in its normal mode. The "entire address book" item
            ' further down passes True.
            x.Fetch_All_AddressBook = False
            x.Show()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub mnuSingleSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSingleSMS.Click
        Try
            Dim x As New Send_Single_SMS
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub mnuScheduleMSG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuScheduleMSG.Click
        Try
            Dim x As New Schedule_Message
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub mnuBarSingleSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBarSingleSMS.Click
        ' The toolbar items pass Nothing for sender and e. This works only because the target
        ' handlers never read those arguments.
        mnuSingleSMS_Click(Nothing, Nothing)
    End Sub
    Private Sub mnubarBulkSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnubarBulkSMS.Click
        mnnuBulkSMS_Click(Nothing, Nothing)
    End Sub
    Private Sub mnuBarHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBarHelp.Click
        mnuHelpHelp_Click(Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' The Opinion Poll toolbar button opens the opinion poll report.
    ''' </summary>
    Private Sub mnubarOpinionPoll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnubarOpinionPoll.Click
        mnuReportOpinionPoll_Click(Nothing, Nothing)
    End Sub
    Private Sub mnuHomeCodeSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHomeCodeSetup.Click
        Try
            Dim x As New configureCodes
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub mnuHomeEnableCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHomeEnableCode.Click
        Try
            Dim x As New ActivateSysCode
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub mnuMsgBlastEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMsgBlastEmail.Click
        Try
            Dim x As New GlobalBulkEmailCenter
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub mnuMessageBlasterSMSViaGSMModem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMessageBlasterSMSViaGSMModem.Click
        Try
            Dim x As New SMSViaModem
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub mnuHomeSetupGSMModemPorts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHomeSetupGSMModemPorts.Click
        Try
            Dim x As New SetupGSMPorts
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub mnuReportOpinionPoll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportOpinionPoll.Click
        Try
            Dim x As New OpinionPoll
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub mnuReportComplaint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportComplaint.Click
        Try
            Dim x As New ComplainMessages
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub mnuReportInboundmsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportInboundmsg.Click
        Try
            Dim x As New InboundMessages
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub mnuMsgReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMsgReport.Click
        Try
            Dim x As New MessageReport
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub mnuMobileDIsplayer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMobileDIsplayer.Click
        Try
            Dim x As New MobileDisplayer
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub mnuAccountDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAccountDetails.Click
        Try
            Dim x As New Account_Information
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub mnuContactReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuContactReport.Click
        Try
            Dim x As New AdressBookReport
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub mnuReportRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportRegister.Click
        Try
            Dim x As New Central_Register
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub

    'Modules Monitor
    Private Sub SubCompleteCode()
        ' The modules run one after another on the calling thread, and each runs only when its
        ' enable flag is set and the version is premium. BlastViaPhone runs before ReadSIM.
        Try
            If HasStartGroupFunctionas Then
                Exit Sub
            End If
            HasStartGroupFunctionas = True
            If CLVar.enableSMSMessage AndAlso CLVar.ToolVersionType = CLVar.GeneralToolVersionType.PremiumVersion Then
                CLVar.GenTool.BlastViaPhone()
                CLVar.GenTool.ReadSIM()
            End If
            If CLVar.enableTwowaymessaging AndAlso CLVar.ToolVersionType = CLVar.GeneralToolVersionType.PremiumVersion Then
                CLVar.GenTool.ProcessPhoneMessage()
            End If
            If CLVar.emailBlastSupport AndAlso CLVar.ToolVersionType = CLVar.GeneralToolVersionType.PremiumVersion Then
                CLVar.GentoolWebClient.SendWholeMailViaDotnetClass()
            End If
            If CLVar.emailReadSupport AndAlso CLVar.ToolVersionType = CLVar.GeneralToolVersionType.PremiumVersion Then
                CLVar.GentoolWebClient.ReadWholeMailNoThread()
            End If
        Catch ex As Exception
        Finally
            ' The flag is cleared in Finally, so an exception in any module does not leave the
            ' guard stuck and block later calls.
            HasStartGroupFunctionas = False
        End Try
    End Sub

    Private Sub TimerAutoSwitch_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerAutoSwitch.Tick
        ' NumberReady drops by one each second. Any change in mouse X since the last tick restores
        ' it to the full AutoSwitchTime.
        CLVar.NumberReady -= 1
        If MouseLocation <> System.Windows.Forms.Control.MousePosition.X Then
            CLVar.NumberReady = CLVar.AutoSwitchTime
        End If
        If CLVar.NumberReady < 0 Then
            Dim x As New X_Switch_User
            ' The timer is stopped before the modal switch-user dialog opens, so further ticks
            ' cannot stack more dialogs. The counter is refilled first, so the count restarts from
            ' full once the dialog closes.
            TimerAutoSwitch.Enabled = False
            CLVar.NumberReady = CLVar.AutoSwitchTime
            x.QuitIfNotCorrect = True
            x.ShowDialog()
            ' The timer is re-enabled only if AutoSwitchTime is still above 0, so a value set to 0
            ' while the dialog was open keeps the lock off.
            TimerAutoSwitch.Enabled = CLVar.AutoSwitchTime > 0
        End If
        MouseLocation = System.Windows.Forms.Control.MousePosition.X

        Try
            If CLVar.filepathDownloadA <> "" Then
                Dim ch As String() = CLVar.filepathDownloadA.Split("|")
                ' The value is cleared right after splitting, so each update string produces the
                ' balloon only once.
                CLVar.filepathDownloadA = ""
                ' The balloon is set up only when there are at least two pipe-separated parts, and
                ' the count it reports includes every part. For example, "a|b|c" gives "You have 3
                ' new updates".
                If ch.Length > 1 Then
                    smsNotify.Visible = True
                    smsNotify.BalloonTipText = "You have " & ch.Length & " new updates,click to stay up to date"
                    smsNotify.BalloonTipTitle = "New Updates"
                End If
            End If
        Catch ex As Exception
            CLVar.GrabError(ex.Message, "TimerAutoSwitch_Tick")
        End Try
    End Sub

    Private Sub CloseApplicationQuick()
        Try
            ' Answering No leaves the application running untouched.
            If MessageBox.Show("Are you sure you want to close this application", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then

                Exit Sub
            End If
            'delete the temp folder
            Try
                ' The last character of the temp path is dropped, which assumes it ends in a
                ' separator. An empty path gives a length of -1 here, and the inner Catch absorbs
                ' the resulting exception.
                Dim tempFolder As String = Strings.Left(CLVar.GlobalTempFolderPath, CLVar.GlobalTempFolderPath.Length - 1)
                ' Only files directly inside the folder are deleted; subfolders are left as they
                ' are. If one delete fails, the loop stops and the remaining files stay.
                Dim fileUsers() As String = System.IO.Directory.GetFiles(tempFolder)
                For j As Integer = 0 To fileUsers.Length - 1
                    System.IO.File.Delete(fileUsers(j))
                    ' DoEvents keeps the window responsive while many files are being deleted.
                    Application.DoEvents()
                Next
            Catch ex As Exception
            End Try
            ' DontAskClose is set and the logout audit entry is written before End, because End
            ' stops the process immediately.
            CLVar.DontAskClose = True
            CLVar.GenTool.CreateAuditHistory("Logged Out")
            End
        Catch ex As Exception

        End Try
    End Sub
    Private Sub GlobalSMSCenter_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' A key press or wheel turn on this form restarts the idle countdown, just as mouse
        ' movement does in the timer tick.
        CLVar.NumberReady = CLVar.AutoSwitchTime
    End Sub
    Private Sub GlobalSMSCenter_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        CLVar.NumberReady = CLVar.AutoSwitchTime
    End Sub
    Private Sub mnuHomeSysSecurityGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHomeSysSecurityGroup.Click
        Try
            Dim x As New UserGroup
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CheckActivation()
        ' The config query runs before the Try, so a failure inside DataSetData itself is not
        ' handled here. Only the first row is read.
        Dim ds As DataSet = CLVar.GenTool.DataSetData("select ActivationCode,BaseSMS,SMSQuery,SMTPSysCode,smsParty,RegisteredCompanyName from config")
        Try
            If Not ds Is Nothing AndAlso ds.Tables(0).Rows.Count > 0 Then
                Dim act, smsConstant, limitDate, sysCodes, smsParty, coName As String
                Dim currentDaet As Date
                Dim enddate As Date
                Dim tempDate, aesq, registeredDate As String
                act = ds.Tables(0).Rows(0).Item(0).ToString
                smsConstant = ds.Tables(0).Rows(0).Item(1).ToString
                smsConstant = CLVar.GenTool.DecryptSQL(smsConstant)
                ' The stored ActivationCode is compared with one computed from the machine name
                ' plus the decrypted BaseSMS value. When they match, none of the state handling
                ' below runs.
                If act <> CLVar.GenTool.getActivationCode(My.Computer.Name & smsConstant) Then
                    limitDate = ds.Tables(0).Rows(0).Item(2).ToString
                    sysCodes = ds.Tables(0).Rows(0).Item(3).ToString
                    smsParty = ds.Tables(0).Rows(0).Item(4).ToString
                    limitDate = CLVar.GenTool.DecryptSQL(limitDate)
                    smsParty = CLVar.GenTool.DecryptSQL(smsParty)
                    ' The decrypted smsParty value selects the licence state. A value outside the
                    ' four handled strings falls through with no change.
                    If smsParty = "fresh" Then   '1 month 
                        coName = CLVar.GenTool.GenerateRNDCode(False, False)
                        sysCodes = "2340000000001,2340000000002"
                        aesq = "support@vendor.example,info@vendor.example"
                        currentDaet = Now.Date
                        ' A fresh install gets an end date 31 days from today, written as
                        ' year-month-day without zero padding, so March becomes "-3-". It also
                        ' gets a random BaseSMS value, and the state moves to graceperiod.
                        enddate = currentDaet.AddDays(31)
                        registeredDate = enddate.Year & "-" & enddate.Month & "-" & enddate.Day
                        ' Every value in this UPDATE is encrypted before it is written. The
                        ' statement has no WHERE clause, so it changes every row in config.
                        tempDate = "Update config set SMSQuery='" & CLVar.GenTool.EncryptSQL(registeredDate) & "',BaseSMS='" & CLVar.GenTool.EncryptSQL(coName) & "',SMTPSysCode='" & CLVar.GenTool.EncryptSQL(sysCodes) & "',smsParty='" & CLVar.GenTool.EncryptSQL("graceperiod") & "',SMPPSysCode='" & CLVar.GenTool.EncryptSQL(aesq) & "'"
                        CLVar.GenTool.ExecuteSQL(tempDate)
                    ElseIf smsParty = "nograceperiod" Then  'configure
                        Dim v As New XActivation
                        v.ShowDialog()
                        ' In the nograceperiod state the activation dialog is shown modally and
                        ' the routine exits. The stored state stays the same until something else
                        ' changes it.
                        Exit Sub
                    ElseIf smsParty = "graceperiod" Then
                        If IsDate(limitDate) Then
                            ' The current date comes from the database's DATE() rather than the
                            ' local clock, while the dates written above come from the local Now.
                            Dim dateNow As String = CLVar.GenTool.SingleValue("Select DATE() from config")
                            ' The grace period continues only while the limit is 2 to 32 days
                            ' ahead. With 1 day left, DateDiff is 1, which fails the first test,
                            ' so the state becomes nograceperiod and the activation dialog opens.
                            If DateDiff(DateInterval.Day, CDate(dateNow), CDate(limitDate)) > 1 AndAlso DateDiff(DateInterval.Day, CDate(dateNow), CDate(limitDate)) <= 32 Then

                            Else
                                'suspend
                                tempDate = "Update config set smsParty='" & CLVar.GenTool.EncryptSQL("nograceperiod") & "'"
                                CLVar.GenTool.ExecuteSQL(tempDate)
                                Dim v As New XActivation
                                v.ShowDialog()
                            End If
                        Else
                            'activate
                            Dim v As New XActivation
                            v.ShowDialog()
                        End If
                    ElseIf smsParty = "registered" Then
                        currentDaet = Now.Date
                        ' The registered state is moved back to graceperiod with a limit 10 days
                        ' from today. A later check then goes through the grace-period test, as
                        ' long as the activation code still does not match.
                        enddate = currentDaet.AddDays(10)
                        aesq = enddate.Year & "-" & enddate.Month & "-" & enddate.Day
                        tempDate = "Update config set smsParty='" & CLVar.GenTool.EncryptSQL("graceperiod") & "',SMSQuery='" & CLVar.GenTool.EncryptSQL(aesq) & "'"
                        CLVar.GenTool.ExecuteSQL(tempDate)
                    End If
                End If
            Else
                ' A missing or empty config table is treated as a broken install. The user is
                ' shown a message and the process ends.
                MessageBox.Show("If this continues, please re-install the application", "System problem", MessageBoxButtons.OK)
                CLVar.DontAskClose = True
                End
            End If
        Catch ex As Exception
            ' Any exception inside the Try, including decrypt or date-conversion errors, ends the
            ' process the same way.
            MessageBox.Show("If this continues, please re-install the application", "System problem", MessageBoxButtons.OK)
            CLVar.DontAskClose = True
            End
        End Try
    End Sub

    Private Sub mnuHomeAuditTrial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHomeAuditTrial.Click
        Try
            Dim x As New X_Audit_Trial
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub mnuHomeBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHomeBackup.Click
        Try
            Dim x As New BackupRestore
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub mnuHomeNetBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHomeNetBackup.Click
        Try
            Dim x As New X_Utilities
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub mnubarQuick_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnubarQuick.Click
        CloseApplicationQuick()
    End Sub

    Private Sub mnuHomeArchiveMsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHomeArchiveMsg.Click
        Try
            Dim x As New MessageArchive
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BarSMSMessageReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BarSMSMessageReport.Click
        mnuMsgReport_Click(Nothing, Nothing)
    End Sub
    Private Sub mnuHelpOnline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpOnline.Click
        Try
            Dim x As New GeneralWebDisplay
            ' The help address is the server path from ConnectionPathWeb with a fixed help page
            ' appended. ShowAddress False hides the address from the user.
            x.WebAddress = CLVar.GenTool.getServerPath(CLVar.ConnectionPathWeb) & "helps/smsblast7/index.aspx"
            x.TextObjectMenu = "Online Help"
            x.Text = "Online Help"
            x.ShowAddress = False
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub mhuHopeActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mhuHopeActivate.Click
        Try
            Dim x As New XActivation
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub mnuActivateEUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActivateEUser.Click
        Try
            Dim x As New ActivateOldUser
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub mnuRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRegister.Click
        Try
            Dim x As New WebRegistration
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub mnuHelpVersionMovement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpVersionMovement.Click
        Try
            Dim x As New VersionConverter
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub mnuToolsResellerNewRegistration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuToolsResellerNewRegistration.Click
        Try
            Dim x As New NewReseller
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub mnuToolsResellerMRegistration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuToolsResellerMRegistration.Click
        Try
            Dim x As New EditReseller
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub mnuToolResellerMoveAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuToolResellerMoveAccount.Click
        Try
            Dim x As New NewClient4Reseller
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub mnuToolsResellerCManager_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuToolsResellerCManager.Click
        Try
            Dim x As New ResellerTunner
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub mnuHelpAccountDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpAccountDetails.Click
        Try
            ' This delegates to the account details handler, which has its own Try, so this outer
            ' Try catches nothing that the inner one would let through.
            mnuAccountDetails_Click(Nothing, Nothing)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BlastMessageToEntireAddressBookToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlastMessageToEntireAddressBookToolStripMenuItem.Click
        Try
            Dim x As New Send_SMS
            x.MdiParent = Me
            ' True opens the bulk-SMS form for the whole address book, not a chosen selection.
            x.Fetch_All_AddressBook = True
            x.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub mnuSendRechargeCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSendRechargeCard.Click
        Try
            Dim x As New Send_Recharge_Card
            x.MdiParent = Me
            x.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SMSBlastToolsUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SMSBlastToolsUpdateToolStripMenuItem.Click
        ' CLVar.filepathDownload is read after check4Update returns. It holds a pipe-separated
        ' string whose second part is a comma-separated list of files.
        CLVar.GenTool.check4Update()
        Dim st, stdpo() As String
        st = CLVar.filepathDownload
        stdpo = st.Split("|")
        ' With fewer than two pipe parts, the first part is shown as a plain notification and
        ' nothing is downloaded.
        If stdpo.Length < 2 Then
            MessageBox.Show(stdpo(0), "Notification")
            Exit Sub
        End If
        st = stdpo(1)
        ' Each comma-separated name goes on its own line of the downloader's file list. For
        ' example, "note|a.dll,b.exe" fills it with a.dll and b.exe.
        stdpo = st.Split(",")
        Try
            Dim x As New frmDownloadUpdate
            For i As Short = 0 To stdpo.Length - 1
                If x.smsBlastDownloader.txtFilesToDownload.Text = "" Then
                    x.smsBlastDownloader.txtFilesToDownload.Text = stdpo(i)
                Else
                    x.smsBlastDownloader.txtFilesToDownload.Text &= vbCrLf & stdpo(i)
                End If
            Next
            x.MdiParent = Me

            x.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub smsNotify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smsNotify.Click
        ' Clicking the tray balloon runs the same update check and download flow as the menu item.
        SMSBlastToolsUpdateToolStripMenuItem_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' ChangePassword gets no MdiParent, so it opens as its own top-level window, and it is
        ' created outside any Try.
        Dim t As New ChangePassword
        t.Show()
    End Sub

    Private Sub mnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelp.Click

    End Sub
End Class
