' Edit Schedule's "Edit Current Message" (against the web-service stand-in, see WebServiceTests) and System
' Setup's SMS defaults.
Public Class ScheduleSetupTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        WebServiceTests.Cleanup()
    End Sub

    ' Message Blast->Schedule Messages: a scheduled message, then Edit Schedule->Edit Current Message opens
    ' Schedule_Message filled from it.
    <Fact>
    Public Sub EditCurrentMessageOpensTheChosenSchedule()
        WebServiceTests.Registered()
        WebServiceTests.GiveCredit(5) ' the test pays for the message
        Answer = DialogResult.Yes
        Dim f = WebServiceTests.Opened(Of Schedule_Message)()
        f.txtmobile.Text = "08031111111" : f.txtmsg.Text = "Meeting at noon" : f.txtName.Text = "Acme" : f.chkFormatWithZip.Checked = False
        f.schDate.Text = Format(Now.AddDays(1), "yyyy-MM-dd") : f.schTime.Value = Today.AddHours(21.5)
        f.btnSMS.PerformClick()
        Assert.Equal("Message successfully scheduled", Seen.Last())
        f.btnModify.PerformClick()
        Dim e = Application.OpenForms.OfType(Of frmfetchSchedule).Last()
        e.btnExecute.PerformClick()
        e.ResendMsg.PerformClick()
        Application.DoEvents()
        Dim s = Application.OpenForms.OfType(Of Schedule_Message).Last()
        Assert.NotSame(f, s)
        Assert.Equal({"08031111111", "Meeting at noon", "Acme", Format(Now.AddDays(1), "yyyy-MM-dd"), "21:30"},
                     {s.txtmobile.Text, s.txtmsg.Text, s.txtName.Text, s.schDate.Text, Format(s.schTime.Value, "HH:mm")})
        e.mnuDeleteMessage.PerformClick() ' the schedule is withdrawn again
        e.NorvinixButton1.PerformClick() ' Close
        Assert.True(e.IsDisposed)
    End Sub

    ' Home->System Setup: the SMS defaults' lists are filled, and a changed default is saved.
    <Fact>
    Public Sub SystemSetupSavesAChangedSmsDefault()
        FreshDatabase()
        Assert.True(LoginAsAdmin())
        Dim f = AddressBookTests.Open(Of System_Setup)(frmGlobalSMSCenter.mnuHomeSysSetup)
        Assert.Equal("98", f.cboBlastSpeed.Text)
        f.cboBlastSpeed.SelectedItem = 200 : f.cboSMSBlastTime.SelectedItem = 60 ' picked from their lists
        f.btnSave.PerformClick()
        Assert.Equal("200|60", Value("select BlastOnce || '|' || FetchSchedule from config"))
    End Sub
End Class
