' Help -> Move Version 5 or 6 To Version 7 (VersionConverter): an old-version account placed in the web-service
' stand-in's table (POST /test/oldaccount) is read from the host the code fixes, www.smsvendor.example (the stand-in
' on port 80 through /etc/hosts, as tests/run.sh starts it), into WebRegistration, which registers it.
Public Class VersionMoveTests
    Implements IDisposable
    Shared ReadOnly Service As String = New Uri(New Uri(CLVar.GenTool.MakeLink()), "/test/").ToString()
    Private WithEvents filler As New Timer With {.Interval = 200}
    Private fields As String

    Public Sub Dispose() Implements IDisposable.Dispose
        WebServiceTests.Cleanup()
    End Sub

    ' WebRegistration opens modal: once the account's route is chosen, keep what it shows and complete it.
    Private Sub filler_Tick(sender As Object, e As EventArgs) Handles filler.Tick
        Dim f = Application.OpenForms.OfType(Of WebRegistration).FirstOrDefault()
        If f Is Nothing OrElse f.cboRoute.SelectedIndex < 0 Then Return
        filler.Stop()
        fields = String.Join("|", f.txtCompName.Text, f.txtContactEmail.Text, f.txtUsername.Text, f.txtReTypePassword.Text, f.dptDOB.Text, f.cboRoute.Text)
        f.btnUpload.PerformClick()
    End Sub

    <Fact>
    Public Sub OldAccountIsMovedThroughANewRegistration()
        Dim user As String = "o" & Guid.NewGuid().ToString("N").Substring(0, 10)
        Using c As New Net.WebClient
            c.UploadString(Service & "oldaccount?CompanyName=Old+Co&contactEmail=" & user & "@old.example&contactPhone=08030000001&username=" & user &
                           "&password=oldpass1&DOB=1975-01-02&passwordHint=pet&route=2", "")
        End Using
        Dim v = ToolsTests.Open(Of VersionConverter)()
        v.txtUsername.Text = user : v.txtPassword.Text = "wrong1"
        v.btnUpload.PerformClick()
        Assert.Equal("You account has been moved or your username or password is incorrect", Seen.Last())
        v.txtPassword.Text = "oldpass1"
        filler.Start()
        v.btnUpload.PerformClick()
        Assert.Equal("Old Co|" & user & "@old.example|" & user & "|oldpass1|1975-01-02|Priority route", fields)
        Assert.Equal(user, Value("select WebUserName from config"))
        Assert.Equal("1", Value("select conversionStatus from config"))
        Assert.True(v.Enabled, "the windows the registration disabled are enabled again")
    End Sub
End Class
