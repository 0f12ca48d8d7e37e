Imports SMS_Blast_Tool_8._0

' What the tests share: the program's database made fresh beside the program, as a first start does,
' a logged-in user, and message boxes answered the way a user would answer them.
Public Module TestSupport
    Public ReadOnly Seen As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK
    ' Where True, other modal forms are closed too, and "form:<name>" is kept.
    Public CloseDialogs As Boolean
    Private WithEvents closer As Timer

    ' The first start: no database beside the program, so setRealConnectionString creates it.
    Public Sub FreshDatabase()
        StartAnswering()
        Answer = DialogResult.OK
        ' The windows an earlier test left open are closed, as at a new start.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f IsNot MoreVariables.frmGlobalSMSCenter Then f.Close()
        Next
        Dim main As GlobalSMSCenter = MoreVariables.frmGlobalSMSCenter
        main.Hide()
        ' The background tick waits while the database is made again: its activation check ends the
        ' program when it finds no config row.
        Dim ticking As Boolean = main.Timer4Download.Enabled
        main.Timer4Download.Enabled = False
        Dim db As String = Path.Combine(Application.StartupPath, "xsmsblaster1.sdf")
        If File.Exists(db) Then File.Delete(db)
        CLVar.GenTool.setRealConnectionString()
        main.Timer4Download.Enabled = ticking
    End Sub

    ' Logs in as the administrator through the program's own login form.
    Public Function LoginAsAdmin() As Boolean
        If CLVar._ConnectionString = "" Then CLVar.GenTool.setRealConnectionString()
        Dim f As New Login
        f.Show()
        f.txtUserName.Text = "sysadm"
        f.txtPassword.Text = "master"
        f.btnLogin.PerformClick()
        Return f.IsDisposed
    End Function

    ' Begins behind the registration and edition checks: writes to config what a passed registration
    ' of a Premium (3) account leaves there (ActivateOldUser writes the same columns).
    Public Sub RegisteredPremium()
        CLVar.GenTool.ExecuteSQL("update config set UniqueCode='222222222222', ServiceType='" & CLVar.GenTool.PasswordEncrypt("3", True).Replace("'", "''") & "'")
    End Sub

    ' Runs the UI until cond holds: background work reports through UI timers and worker threads.
    Public Function WaitFor(ByVal cond As Func(Of Boolean), Optional ByVal seconds As Integer = 60) As Boolean
        Dim limit As Date = Now.AddSeconds(seconds)
        Do Until cond() OrElse Now > limit
            Application.DoEvents() : Threading.Thread.Sleep(50)
        Loop
        Return cond()
    End Function

    ' The newest open form of type T, once it is open.
    Public Function Shown(Of T As Form)() As T
        Dim f As T = Nothing
        WaitFor(Function()
                    f = Application.OpenForms.OfType(Of T).LastOrDefault()
                    Return f IsNot Nothing
                End Function, 10)
        Return f
    End Function

    Public Function Value(ByVal sql As String) As String
        Return CLVar.GenTool.SingleValue(sql)
    End Function

    ' Message boxes are modal: a timer on the UI thread closes each one with Answer and keeps its text.
    Public Sub StartAnswering()
        If closer IsNot Nothing Then Return
        closer = New Timer With {.Interval = 100}
        closer.Start()
    End Sub

    Private Sub closer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles closer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Dim t = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Seen.Add(If(t IsNot Nothing, CStr(t.GetValue(f)), f.Text))
                f.DialogResult = Answer
            ElseIf CloseDialogs AndAlso f.Modal Then
                Seen.Add("form:" & f.Name)
                f.Close()
            End If
        Next
    End Sub
End Module
