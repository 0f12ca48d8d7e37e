Public Class Login

    ''' <summary>
    ''' The splash screen's Shown sets the connection string; if the login loads before that has
    ''' run, it sets it here so the user can be checked. Then the last user name is suggested.
    ''' </summary>
    Private Sub Login_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If CLVar._ConnectionString = "" Then GenTool.setRealConnectionString()
        Dim LastUser As String = GenTool.SuggestUser("suggest.cyc", "", NorvinixFunctions.ReaderTypeOption.ReadType)
        If LastUser <> "" Then txtUserName.Text = LastUser
    End Sub

    ''' <summary>
    ''' On success GetUserInformation shows the main window and disposes this form.
    ''' </summary>
    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        GenTool.GetUserInformation(Me, txtUserName.Text, txtPassword.Text)
    End Sub

    Private Sub txtPassword_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPassword.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnLogin_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub lnkForgottenWebPassword_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkForgottenWebPassword.LinkClicked
        Dim x As New ForgottenWebPassword
        x.ShowDialog()
    End Sub

    Private Sub lnkResetPassword_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkResetPassword.LinkClicked
        Dim x As New resetpassword
        x.ShowDialog()
    End Sub
End Class
