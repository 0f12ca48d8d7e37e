' Users and rights from the main window: user groups, users, the restricted
' user screen, Change Password, the audit report, and a user refused what the group does not grant.
Public Class UserTests
    Private Shared ReadOnly Main As GlobalSMSCenter = MoreVariables.frmGlobalSMSCenter

    Private Shared Function LoginAs(user As String, password As String) As Boolean
        Dim f As New Login
        f.Show()
        f.txtUserName.Text = user
        f.txtPassword.Text = password
        f.btnLogin.PerformClick()
        Return f.IsDisposed
    End Function

    ' As the administrator: the group with the given right boxes ticked, and the user (password pw1) in it.
    Private Shared Sub AddClerk(group As String, user As String, ParamArray rights As String())
        Dim g = AddressBookTests.Open(Of UserGroup)(Main.mnuHomeSysSecurityGroup)
        g.txtUsername.Text = group
        For Each c In g.GroupBox1.Controls.OfType(Of CheckBox)()
            c.Checked = rights.Contains(CStr(c.Tag))
        Next
        g.btnSave.PerformClick()
        g.Dispose()
        Dim u = AddressBookTests.Open(Of X_Users)(Main.mnuHomeSysSecurity)
        u.txtUsername.Text = user
        u.txtPassword.Text = "pw1"
        u.NorvinixTextBox4.Text = "Clerk One"
        u.cboClass.Text = group
        u.btnSave.PerformClick()
        u.Dispose()
    End Sub

    <Fact>
    Public Sub GroupAndUserSavedAndUserGetsGroupRights()
        FreshDatabase() : LoginAsAdmin()
        AddClerk("Clerks", "clerk", "SaveRight", "ReportRight")
        Assert.Equal("1|0", Value("select SaveRight || '|' || SystemAdministrator from applicationgroup where GroupName='Clerks'"))
        Assert.Equal("Clerks", Value("select GroupName from applicationusers, applicationgroup where GroupID=applicationgroup.sysID and UserName='clerk'"))
        Assert.True(LoginAs("clerk", "pw1"))
        Assert.True(CLVar.SaveRight And CLVar.ReportRight)
        Assert.False(CLVar.SystemConfigRight Or CLVar.DeleteRight)
        Assert.False(Main.mnuHomeSysSecurityGroup.Available)
        Dim n = AddressBookTests.Open(Of Normal_Users)(Main.mnuHomeSysSecurity)
        Assert.Equal("clerk", n.grd.Rows(0).Cells(2).Value)
        Assert.False(n.btnDelete.Enabled)
        n.Dispose()
    End Sub

    ' Each new group and user draws a sysID of its own (a second group hung, a second user was refused).
    <Fact>
    Public Sub SecondGroupAndSecondUserAreSaved()
        FreshDatabase() : LoginAsAdmin()
        AddClerk("Viewers", "clerk1", "ReportRight")
        AddClerk("Operators", "clerk2", "SaveRight")
        Assert.Equal("3|3", Value("select (select count(*) from applicationgroup) || '|' || (select count(*) from applicationusers where sysID<>0)"))
        Assert.True(LoginAs("clerk2", "pw1"))
        Assert.True(CLVar.SaveRight)
    End Sub

    <Fact>
    Public Sub ChangedPasswordLogsInAndOldOneIsRefused()
        FreshDatabase() : LoginAsAdmin()
        Main.ToolStripMenuItem1.PerformClick()
        Dim c = Application.OpenForms.OfType(Of ChangePassword)().Last()
        c.txtOldPassword.Text = "master"
        c.txtNewPassword.Text = "secret"
        c.btnSaveRecord.PerformClick()
        Assert.True(c.IsDisposed)
        Assert.False(LoginAs("sysadm", "master"))
        Assert.True(LoginAs("sysadm", "secret"))
    End Sub

    <Fact>
    Public Sub AuditReportFindsActivityOfUser()
        FreshDatabase() : LoginAsAdmin()
        Dim a = AddressBookTests.Open(Of X_Audit_Trial)(Main.mnuHomeAuditTrial)
        a.chkDate.Checked = True
        a.DFrom.Text = Today.AddDays(-1).ToString("yyyy-MM-dd") : a.DTo.Text = Today.AddDays(1).ToString("yyyy-MM-dd")
        a.chkActivities.Checked = True
        a.cboSearchByAct.Text = "Logged in"
        a.btnSearch.PerformClick()
        Assert.Equal("Logged in", a.grd.Rows(0).Cells(1).Value)
        Assert.Equal("System Administrator", a.grd.Rows(0).Cells(2).Value)
        a.Dispose()
    End Sub

    <Fact>
    Public Sub UserWithoutSaveRightIsRefused()
        FreshDatabase() : LoginAsAdmin()
        AddClerk("Clerks", "clerk", "ReportRight")
        LoginAs("clerk", "pw1") : Seen.Clear()
        Dim f = AddressBookTests.NewBook("Smith:08031111111")
        Assert.Contains("You don't have save priviledge", Seen)
        Assert.Equal("0", Value("select count(*) from addressbook"))
        f.Dispose()
    End Sub
End Class
