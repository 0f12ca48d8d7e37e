''' <summary>
''' Asks for a server name, builds a connection string for it from the shared local database name
''' and credentials, and tests it with a query. The outcome is stored in CLVar.Backup2Server. The
''' form closes itself only when the test succeeds, so the user can correct the name and retry.
''' </summary>
Public Class ServerConnection

    Private Sub btnBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackup.Click
        If txtServerName.Text = "" Then
            MessageBox.Show("You have not entered your server name", "Empty server name", MessageBoxButtons.OK)
            Exit Sub
        End If
        CLVar.RemoveServerConnectionString = CLVar.GenTool.GenConnString(txtServerName.Text, CLVar.localdbName, _
                                                                                CLVar.LocaldbUsername, CLVar.LocaldbPassword)
        CLVar.GenTool.GenConnString("Localhost", CLVar.localdbName, _
                                         CLVar.LocaldbUsername, CLVar.LocaldbPassword)
        CLVar.ServerNameCopy = txtServerName.Text
        ' If the test query returns no rows, the flag is set to False and the dialog stays open.
        If Not CLVar.GenTool.HasRows("Select sysID from config") Then
            CLVar.Backup2Server = False
            MessageBox.Show("Connection to server named::: " & txtServerName.Text & " ::: was not established", _
            "Connection Failed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        CLVar.Backup2Server = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clears the flag but does not close the form.
    ''' </summary>
    Private Sub NorvinixButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NorvinixButton4.Click
        CLVar.Backup2Server = False
    End Sub

    Private Sub ServerConnection_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        txtServerName.Focus()
    End Sub

    Private Sub txtServerName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtServerName.KeyDown
        ' Enter runs the same check as the button.
        If e.KeyCode = Keys.Enter Then btnBackup_Click(sender, e)
    End Sub
End Class
