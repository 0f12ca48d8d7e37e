Imports System.Reflection

' The shared pieces as the main window reaches them: a grid form's fill and row pick,
' System Setup, LogOff with another user's login, the background tick, an image attachment, and the
' error table the Error Viewer reads.
Public Class SharedCodeTests
    Implements IDisposable

    Private Shared Function Opened(Of T As Form)(ByVal item As ToolStripItem) As T
        item.PerformClick()
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of T).Last()
    End Function

    ' Raises a protected On<Event> of a control as the user's action would.
    Private Shared Sub Raise(ByVal c As Object, ByVal name As String, ByVal e As EventArgs)
        c.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In frmGlobalSMSCenter.MdiChildren : f.Dispose() : Next
        frmGlobalSMSCenter.Hide()
    End Sub

    <Fact>
    Public Sub UserGroupsGridShowsRowsAndTheDoubleClickedRowIsUpdated()
        FreshDatabase()
        Assert.True(LoginAsAdmin())
        CLVar.GenTool.ExecuteSQL("insert into applicationgroup (sysID,GroupName,RecordStatus,ReportRight) values (7,'Zulu',0,1)")
        Dim f = Opened(Of UserGroup)(frmGlobalSMSCenter.mnuHomeSysSecurityGroup)
        Assert.Equal("Zulu", f.grd.Rows(1).Cells(2).Value)
        ' A user's double click: the first press picks the cell, the second acts on the row.
        Dim r = f.grd.GetCellDisplayRectangle(2, 1, False)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, r.X + 3, r.Y + 3, 0)
        Raise(f.grd, "OnMouseDown", e) : Raise(f.grd, "OnMouseUp", e)
        Raise(f.grd, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, e.X, e.Y, 0))
        Assert.Equal("Zulu", f.txtUsername.Text)
        Assert.Equal("7", f.txtSysID.Text)
        Assert.Equal(f.btnSave.UpdateCaption, f.btnSave.Text)
        f.txtUsername.Text = "Yankee"
        f.btnSave.PerformClick()
        Assert.Equal("Yankee", Value("select GroupName from applicationgroup where sysID=7"))
        Assert.Equal("2", Value("select count(*) from applicationgroup"))
    End Sub

    <Fact>
    Public Sub SystemSetupShowsTheConfigRowAndSavesAChange()
        FreshDatabase()
        Assert.True(LoginAsAdmin())
        CLVar.GenTool.ExecuteSQL("update config set SMTPAddress='smtp.example.org'")
        Dim f = Opened(Of System_Setup)(frmGlobalSMSCenter.mnuHomeSysSetup)
        Assert.Equal("smtp.example.org", f.txtSMPTAddress.Text)
        f.txtSMPTAddress.Text = "mail.example.org"
        f.btnSave.PerformClick()
        Assert.Equal("mail.example.org", Value("select SMTPAddress from config"))
    End Sub

    ' The login dialog LogOff shows is modal: a UI timer signs in there as LoginAs.
    Private Shared LoginAs As String, waited As Form
    Private Shared WithEvents login As New Timer With {.Interval = 150, .Enabled = True}
    Private Shared Sub login_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles login.Tick
        Dim x = Application.OpenForms.OfType(Of X_Switch_User).FirstOrDefault()
        If x Is Nothing OrElse LoginAs = "" Then Return
        ' The first tick can come before the dialog's modal loop has begun.
        If x IsNot waited Then waited = x : Return
        x.txtUserName.Text = LoginAs : x.txtPassword.Text = "master"
        LoginAs = ""
        x.btnSwitcher.PerformClick()
    End Sub

    <Fact>
    Public Sub LogOffAsksForALoginAndAnotherUserClosesTheOpenWindows()
        FreshDatabase()
        Assert.True(LoginAsAdmin())
        CLVar.GenTool.ExecuteSQL("insert into applicationusers (sysID,UserName,UserPassword,GroupID,RecordStatus,StaffNames) select 2,'clerk',UserPassword,GroupID,0,'Clerk' from applicationusers where sysID=1")
        Dim f = Opened(Of UserGroup)(frmGlobalSMSCenter.mnuHomeSysSecurityGroup)
        LoginAs = "clerk"
        frmGlobalSMSCenter.mnuHomeLogOut.PerformClick()
        Assert.Equal("1", Value("select count(*) from audit where Activity='Logged Out' and UserID=1"))
        Assert.Equal(2, CLVar.UserID)
        Assert.True(f.IsDisposed, "window left open")
        Assert.True(frmGlobalSMSCenter.Enabled, "main window left disabled")
        ' The next Log In suggests the last user, not what is left of the longer name before it.
        Dim l As New Login
        l.Show()
        Assert.Equal("clerk", l.txtUserName.Text)
        l.Dispose()
    End Sub

    ' A main window's first tick runs the activation check: a registered copy without this
    ' computer's activation code is given 10 days' grace.
    <Fact>
    Public Sub FirstBackgroundTickRunsTheActivationCheck()
        FreshDatabase()
        CLVar.GenTool.ExecuteSQL("update config set smsParty='" & CLVar.GenTool.EncryptSQL("registered").Replace("'", "''") & "'")
        Dim main As New GlobalSMSCenter
        Raise(main.Timer4Download, "OnTick", EventArgs.Empty)
        main.Timer4Download.Enabled = False
        Assert.Equal("graceperiod", CLVar.GenTool.DecryptSQL(Value("select smsParty from config")))
        Assert.Equal(Now.Date.AddDays(10), CDate(CLVar.GenTool.DecryptSQL(Value("select SMSQuery from config"))))
    End Sub

    ' With the birthday alert on, a main window's start offers the contacts born on today's day and
    ' month in an earlier year, and Yes lists them.
    <Fact>
    Public Sub MainWindowStartOffersTodaysBirthdays()
        FreshDatabase()
        RegisteredPremium()
        CLVar.GenTool.ExecuteSQL("update config set Birthday=1")
        CLVar.GenTool.ExecuteSQL("insert into addressbook (TransCode,Surname,Othernames,Mobile,DOB,GroupID) values ('B1','Smith','Ade','08031111111','" & Format(Today.AddYears(-30), "yyyy-MM-dd") & "','1')")
        Assert.True(LoginAsAdmin())
        Answer = DialogResult.Yes
        Seen.Clear()
        Dim main As New GlobalSMSCenter
        Raise(main, "OnShown", EventArgs.Empty)
        main.Timer4Download.Enabled = False
        Assert.Contains(Seen, Function(s) s.StartsWith("You have 1 person(s) celebrating"))
        Dim x = Application.OpenForms.OfType(Of AddressBookIMport)().Last()
        Assert.Equal("Smith Ade", x.grd.Rows(0).Cells(1).Value)
        x.Dispose() : main.Dispose()
        Answer = DialogResult.OK
    End Sub

    <Fact>
    Public Sub AnImageAttachmentOpensInThePhotoViewer()
        Dim png As String = Path.Combine(Path.GetTempPath(), "attachment.png")
        Using b As New Bitmap(40, 30) : b.Save(png, Imaging.ImageFormat.Png) : End Using
        CLVar.GenTool.ViewGlobalObject(png, "Receipt", png, False)
        Dim p = Application.OpenForms.OfType(Of FrmPhoto).Last()
        Application.DoEvents()
        Assert.Equal("Receipt", p.Text)
        Assert.Equal(New Size(40, 30), p.PictureBox1.Image.Size)
        p.Dispose()
    End Sub

    ' A file SaveXml wrote is read back by LoadXml, given the saved object's type.
    <Fact>
    Public Sub LoadXmlReadsBackWhatSaveXmlWrote()
        Dim xml As String = Path.Combine(Path.GetTempPath(), "saved.xml")
        CLVar.GenTool.SaveXml(xml, New List(Of String) From {"Acme", "08033333333"})
        Dim back As List(Of String) = CLVar.GenTool.LoadXml(xml, GetType(List(Of String)))
        Assert.Equal({"Acme", "08033333333"}, back.ToArray())
    End Sub

    ' What the Error Viewer shows: a failed query is kept in errortable with its statement.
    <Fact>
    Public Sub AFailedQueryIsLoggedForTheErrorViewer()
        FreshDatabase()
        Assert.Null(CLVar.GenTool.DataSetData("select NoSuchColumn from config"))
        Assert.Equal("1", Value("select count(*) from errortable where Host_Form like '%select NoSuchColumn from config'"))
    End Sub

    ' Bulk SMS Via Internet with the numbers checked (C24; every send form checks them the same way):
    ' the incorrect ones are named, No keeps the correct ones only, and those are what is sent.
    <Fact>
    Public Sub BulkSmsNamesTheIncorrectNumbersAndNoKeepsTheCorrectOnes()
        WebServiceTests.Registered()
        WebServiceTests.GiveCredit(5) ' the test pays for the message
        Dim f = WebServiceTests.Opened(Of Send_SMS)()
        f.txtmobile.Text = "2348031111111,2348032222222,08033333333" : f.txtmsg.Text = "Hello" : f.txtName.Text = "Acme"
        f.chkFormatWithZip.Checked = False
        Answer = DialogResult.No ' No to the incorrect numbers, then No to going on
        Seen.Clear()
        f.btnDirectSMSBlast.PerformClick()
        Assert.StartsWith("You have 2 incorrect mobile number(s)" & vbNewLine & "They are" & vbNewLine & "2348031111111,2348032222222" & vbNewLine, Seen(0))
        Assert.Equal("08033333333", f.txtmobile.Text)
        Answer = DialogResult.Yes
        f.btnDirectSMSBlast.PerformClick()
        Dim b = Shown(Of StartDirectBlast)()
        Dim n = Seen.Count
        b.btnContinue.PerformClick()
        Assert.True(WaitFor(Function() b.btnContinue.Enabled AndAlso Seen.Count > n), "blast did not end")
        Assert.Equal("08033333333", WebServiceTests.Sent().Rows(0)("Mobile"))
        WebServiceTests.Cleanup()
    End Sub
End Class
