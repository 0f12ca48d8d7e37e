' The GSM modem jobs through the program's own forms against the modem stand-in that
' tests/gsmmodem.sh starts (port /dev/ttyUSB0; what it sends is in /tmp/gsmmodem/sent.txt, incoming
' SMS are dropped into /tmp/gsmmodem/sim). Modem sending/reading and two-way messaging are Premium-only
' and switched in config: each test begins behind those checks, its setup writing a registered
' UniqueCode and the edition (ServiceType = PasswordEncrypt("3"), Premium) as a passed registration
' check leaves them, and enableSMSMessage/enableTwowaymessaging as System Setup saves them.
Public Class ModemTests
    Const Port As String = "/dev/ttyUSB0", Modem As String = "/tmp/gsmmodem/"

    Private Shared Function Sent() As String
        Return If(File.Exists(Modem & "sent.txt"), File.ReadAllText(Modem & "sent.txt"), "")
    End Function

    ' A fresh database with config as described at the top (and the stand-in's port saved as
    ' Setup GSM Modem Ports saves it), logged in as sysadm.
    Private Shared Sub Start(withPort As Boolean)
        FreshDatabase()
        Using cn As New Data.SqlServerCe.SqlCeConnection(CLVar._ConnectionString)
            cn.Open()
            Dim cmd As New Data.SqlServerCe.SqlCeCommand("Update config set UniqueCode='BLAST0000001', ServiceType=@p0, enableSMSMessage=1, enableTwowaymessaging=1, FetchTaskSecond=5", cn)
            cmd.Parameters.AddWithValue("@p0", GenTool.PasswordEncrypt("3", True))
            cmd.ExecuteNonQuery()
            If withPort Then
                cmd = New Data.SqlServerCe.SqlCeCommand("insert into gsmports (portname,portSpeed,simNumber,modemworktype,networkID2use,simPassword,RecordStatus) values (@p1,9600,'+15555550199','Both','','',0)", cn)
                cmd.Parameters.AddWithValue("@p1", Port)
                cmd.ExecuteNonQuery()
            End If
        End Using
        Answer = DialogResult.Yes
        Assert.True(LoginAsAdmin())
        Assert.Equal(CLVar.GeneralToolVersionType.PremiumVersion, CLVar.ToolVersionType)
    End Sub

    <Fact>
    Public Sub SetupGSMPortsListsTheModemPortAndSavesIt()
        Start(False)
        frmGlobalSMSCenter.mnuHomeSetupGSMModemPorts.PerformClick()
        Dim f As SetupGSMPorts = Shown(Of SetupGSMPorts)()
        Application.DoEvents()
        f.cboPortname.SelectedIndex = f.cboPortname.Items.IndexOf(Port)
        Assert.Equal(Port & " is found", f.Text)
        Assert.Equal("9600", f.txtPortSpeed.Text)
        f.NorvinixTextBox3.Text = "+15555550199"
        f.cboModemTransType.Text = "Both"
        f.btnSave.PerformClick()
        Assert.Equal("9600", Value("select portSpeed from gsmports where RecordStatus=0 and portname='" & Port & "'"))
        f.Close()
    End Sub

    <Fact>
    Public Sub SmsViaModemQueuesTwoNumbersAndTheBackgroundRunSendsThem()
        Start(True)
        frmGlobalSMSCenter.mnuMessageBlasterSMSViaGSMModem.PerformClick()
        Dim f As SMSViaModem = Shown(Of SMSViaModem)()
        Application.DoEvents()
        f.cboPortname.SelectedIndex = f.cboPortname.Items.IndexOf(Port)
        Dim text As String = "Modem " & Guid.NewGuid().ToString("N")
        f.chkFormatWithZip.Checked = False
        f.txtmsg.Text = text
        CLVar.AllowedMaxSmsQuantity = False : CLVar.MaxSMS = 3 ' a user allowed 3 more messages
        f.txtmobile.Text = "2348031234567,2348059876543,2348050000001,2348050000002"
        f.btnSMS.PerformClick()
        Assert.Equal("You have exceeded the Privilege given to you.", Seen.Last())
        f.txtmobile.Text = "2348031234567,2348059876543" ' 2 still fit
        f.btnSMS.PerformClick()
        Assert.Equal(1, CLVar.MaxSMS)
        f.Close()
        Assert.Equal("2348031234567,2348059876543", Value("select GSM from draft where ReportLocation='modem'"))
        Assert.True(WaitFor(Function() Value("select Status from draft where ReportLocation='modem'") = "success"), "not sent")
        Assert.Contains("2348031234567" & vbTab & text, Sent())
        Assert.Contains("2348059876543" & vbTab & text, Sent())
    End Sub

    ' Fills Setup Two Way Messaging Code with a code that replies by modem; the code is its own group.
    Private Shared Sub FillCode(f As configureCodes, name As String, type As String, reply As String)
        f.NorvinixTextBox1.Text = name
        f.NorvinixTextBox3.Text = name & " code"
        f.cboCodeType.SelectedIndex = f.cboCodeType.Items.IndexOf(type)
        f.cboCodeGroup.Text = name
        f.NorvinixComboBox2.Text = "Modem"
        f.NorvinixCheckBox1.Checked = True
        If type = "Help" Then f.txtHlepMsg.Text = reply Else f.txtAutoReplyMsg.Text = reply
    End Sub

    Private Shared Function Rows(g As DataGridView) As Integer
        Return g.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow)
    End Function

    <Fact>
    Public Sub IncomingKeywordMessagesAreReadProcessedRepliedAndReported()
        Start(True)
        frmGlobalSMSCenter.mnuHomeCodeSetup.PerformClick()
        Dim f As configureCodes = Shown(Of configureCodes)()
        Dim codes = {({"REG", "Registration", "Registered"}), ({"VOTEA", "Opinion Poll", "Vote counted"}), ({"COMPLAIN", "Complaint", "Sorry"}), ({"HELP", "Help", "Send REG name town"})}
        For Each c In codes
            FillCode(f, c(0), c(1), c(2))
            f.btnSave.PerformClick()
        Next
        f.Close()
        ' as Enable Two Way Messaging Code saves the groups switched on
        GenTool.ExecuteSQL("update codeconfig set codeStatus=1")
        Dim msgs = {"REG Ada Obi Lagos", "VOTEA", "COMPLAIN no signal", "HELP", "XYZ unknown code"}
        For i As Integer = 0 To 4
            File.WriteAllText(Modem & "sim/in" & i & ".txt", "+234803000000" & i & vbLf & msgs(i))
        Next
        Assert.True(WaitFor(Function() Value("select count(*) from intbound where executed=1") = "4"), "not read and processed")
        Assert.Equal("0", Value("select executed from intbound where Message='XYZ unknown code'"))
        Assert.Equal("Ada Obi", Value("select FirstPart || ' ' || secondPart from register where codeName='REG' and mobileNumber='+2348030000000'"))
        Assert.Equal("VOTEA", Value("select CodeName from intbound where Mobile='+2348030000001'"))
        Assert.Equal("no signal", Value("select ComplaintMsg from intbound where Mobile='+2348030000002'"))
        For i As Integer = 0 To 3
            Dim line As String = "+234803000000" & i & vbTab & codes(i)(2)
            Assert.True(WaitFor(Function() Sent().Contains(line)), "no reply " & line)
        Next
        frmGlobalSMSCenter.mnuReportInboundmsg.PerformClick()
        Assert.Equal(5, Rows(Shown(Of InboundMessages)().grd))
        frmGlobalSMSCenter.mnuReportRegister.PerformClick()
        Shown(Of Central_Register)().btnExecute.PerformClick()
        Assert.Equal(1, Rows(Shown(Of Central_Register)().grd))
        frmGlobalSMSCenter.mnuReportOpinionPoll.PerformClick()
        Dim p As OpinionPoll = Shown(Of OpinionPoll)()
        p.cboCodeGroup.Text = "VOTEA"
        p.btnViewOnTable.PerformClick()
        Assert.Equal("100%", p.grd.Rows(0).Cells(4).Value)
        p.btnViewOnChart.PerformClick()
        Dim chart As pollChart = Shown(Of pollChart)()
        Assert.Equal("100%", chart.Panel1.Controls.OfType(Of Label)().First(Function(l) l.Text.EndsWith("%")).Text)
        chart.Close()
        frmGlobalSMSCenter.mnuReportComplaint.PerformClick()
        Assert.Equal("no signal", Shown(Of ComplainMessages)().grd.Rows(0).Cells(2).Value)
        For Each r As Form In {Shown(Of InboundMessages)(), Shown(Of Central_Register)(), p, Shown(Of ComplainMessages)()}
            r.Close()
        Next
    End Sub

    <Fact>
    Public Sub CodeTestRunsASampleMessageThroughTheCode()
        Start(True)
        frmGlobalSMSCenter.mnuHomeCodeSetup.PerformClick()
        Dim f As configureCodes = Shown(Of configureCodes)()
        FillCode(f, "REG", "Registration", "Registered")
        f.cmdTest.PerformClick()
        Dim t As testDBstring = Shown(Of testDBstring)()
        t.txtPhoneMsg.Text = "REG Ada Obi Lagos"
        t.btnCodeTest.PerformClick()
        Assert.Equal("Ada Obi  Lagos  was received and recorded.", t.txtMessages.Text)
        Assert.Equal("Ada", Value("select FirstPart from register where mobileNumber='+15555550100'"))
        Assert.Equal("Registered", Value("select MessageBody from draft where GSM='+15555550100'"))
        ' A registration with fewer than three parts is recorded too.
        t.txtPhoneMsg.Text = "REG Ben"
        t.btnCodeTest.PerformClick()
        Assert.Equal("1", Value("select count(*) from register where FirstPart='Ben' and secondPart=''"))
        t.Close()
        f.Close()
    End Sub

    <Fact>
    Public Sub ArchiveInboxMessagesMovesThemToTheArchive()
        Start(True)
        File.WriteAllText(Modem & "sim/archive.txt", "+2348030000009" & vbLf & "Keep me")
        Assert.True(WaitFor(Function() Value("select count(*) from intbound") = "1"), "not read")
        frmGlobalSMSCenter.mnuHomeArchiveMsg.PerformClick()
        Dim f As MessageArchive = Shown(Of MessageArchive)()
        f.btnArchive.PerformClick()
        Assert.Equal("0", Value("select count(*) from intbound"))
        Assert.Equal("Keep me", Value("select Message from intboundtemp where Mobile='+2348030000009'"))
        f.Close()
    End Sub
End Class
