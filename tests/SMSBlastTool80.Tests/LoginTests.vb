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

    ' Reset Password and Forgotten Web Password are modal dialogs of the Log In window: each ends with
    ' the Log In window taking input again. A UI timer works the open dialog as the user would.
    <Fact>
    Public Sub TheLoginWindowIsEnabledAfterItsDialogs()
        Dim user = WebServiceTests.Registered() ' the service grants the reset for the account's e-mail
        WebServiceTests.Cleanup()
        Answer = DialogResult.Yes
        Dim f As New Login
        f.Show()
        Dim waited As Form = Nothing
        Dim t As New Timer With {.Interval = 150, .Enabled = True}
        AddHandler t.Tick, Sub()
                               Dim d = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso (TypeOf x Is resetpassword OrElse TypeOf x Is ForgottenWebPassword))
                               If d Is Nothing Then Return
                               ' The first tick can come before the dialog's modal loop has begun.
                               If d IsNot waited Then waited = d : Return
                               t.Stop() ' the message boxes run their own loops
                               If TypeOf d Is resetpassword Then
                                   CType(d, resetpassword).txtemail.Text = user & "@acme.example"
                                   CType(d, resetpassword).btnresetPassword.PerformClick()
                               Else
                                   CType(d, ForgottenWebPassword).NorvinixButton2.PerformClick()
                               End If
                               t.Start()
                           End Sub
        For Each link In {f.lnkResetPassword, f.lnkForgottenWebPassword}
            AddressBookTests.Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
            Assert.True(f.Enabled, link.Name & " left the Log In window disabled")
        Next
        t.Dispose()
        Assert.Contains("Reset was successful, username: sysadm, password: master", Seen)
        f.Dispose()
    End Sub
End Class
