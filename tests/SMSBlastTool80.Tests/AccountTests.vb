' The idle lock's Switch User window after a re-login.
Public Class AccountTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        WebServiceTests.Cleanup()
    End Sub

    ' Home -> LogOff, back in with a security time of a minute; the minute passes idle and the Switch
    ' User window locks the program; the user, whose time is now 0, logs in again and is not locked again.
    <Fact>
    Public Sub NoIdleLockAfterReLoginWithNoSecurityTime()
        FreshDatabase() : LoginAsAdmin()
        CLVar.GenTool.ExecuteSQL("update applicationusers set AutoSwitchTime=1")
        Dim main = MoreVariables.frmGlobalSMSCenter
        Dim locks = 0
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               Dim x = Application.OpenForms.OfType(Of X_Switch_User).FirstOrDefault()
                               If x Is Nothing OrElse Not x.Visible Then Return
                               t.Stop() : locks += 1
                               x.txtUserName.Text = "sysadm" : x.txtPassword.Text = "master"
                               x.btnSwitcher.PerformClick()
                               t.Start()
                           End Sub
        t.Start()
        main.mnuHomeLogOut.PerformClick()
        Assert.True(WaitFor(Function() CLVar.NumberReady < 60, 5))
        CLVar.GenTool.ExecuteSQL("update applicationusers set AutoSwitchTime=0")
        CLVar.NumberReady = 0 ' the minute has passed
        Assert.True(WaitFor(Function() locks = 2, 5))
        WaitFor(Function() locks > 2, 3)
        t.Dispose() : main.TimerAutoSwitch.Enabled = False
        Assert.Equal(2, locks)
    End Sub
End Class
