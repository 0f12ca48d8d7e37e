Imports SMS_Blast_Tool_8._0

Public Class LoginTests
    <Fact>
    Public Sub FirstStartCreatesDatabaseAndAdministratorLogsIn()
        FreshDatabase()
        Assert.True(File.Exists(Path.Combine(Application.StartupPath, "xsmsblaster1.sdf")))
        Assert.Equal("111111111111", Value("select UniqueCode from config"))
        Assert.True(LoginAsAdmin())
        Assert.True(MoreVariables.frmGlobalSMSCenter.Visible)
        Assert.True(CLVar.SystemConfigRight)
        Assert.Equal("1", Value("select count(*) from audit where Activity='Logged in'"))
        MoreVariables.frmGlobalSMSCenter.Hide()
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefusedAndAudited()
        FreshDatabase()
        Seen.Clear()
        Dim f As New Login
        f.Show()
        f.txtUserName.Text = "sysadm"
        f.txtPassword.Text = "wrong"
        f.btnLogin.PerformClick()
        Assert.False(f.IsDisposed)
        Assert.Contains(Seen, Function(s) s.StartsWith("Credentials you entered are/is not correct"))
        Assert.Equal("1", Value("select count(*) from audit where Activity like 'Wrong Password On Login X%sysadm'"))
        f.Dispose()
    End Sub
End Class
