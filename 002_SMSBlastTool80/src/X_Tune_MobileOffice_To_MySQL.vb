' Collects MySQL administrator credentials and uses them to grant the application's local database
' account, CLVar.LocaldbUsername, full access on the local server. TuneDB saves the chosen
' database type, connects to Localhost with the entered credentials, and writes that account
' straight into mysql.user for host localhost and for this computer's name. It flushes privileges
' after each write. ProcessStatus exposes the outcome to the caller and is set only from the first
' write.
Option Explicit On
Friend Class X_Tune_MobileOffice_To_MySQL
    Inherits SMS_Blast_Tool_8._0.BaseForm
    Private _ProcessStatus As Boolean

    Public Property ProcessStatus() As Boolean
        Get
            Return _ProcessStatus
        End Get
        Set(ByVal value As Boolean)
            _ProcessStatus = value
        End Set
    End Property



    Private Sub txtxNewName_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' Character code 13 is the Enter key, so pressing Enter in the box starts tuning just like
        ' the Tune button.
        If KeyAscii = 13 Then TuneDB()
    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Dispose()
        ' Closing without tuning reports the process as not completed.
        _ProcessStatus = False
    End Sub

    Private Sub TuneDB()
        ' Both fields must be non-empty; the method stops before any setting is stored or
        ' connection made.
        If txtMySQLUsername.Text = "" Or txtMySQLPassword.Text = "" Then
            MsgBox("You have not filled your username and password", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If

        ' The selected index is kept in shared state and also written through the persistence
        ' helper, so the choice is kept across runs.
        CLVar._TypeOfDatabase = cboDBType.SelectedIndex
        CLVar.GenTool.systemVaraibleGetSet("dbsystem.cyc", cboDBType.SelectedIndex, NorvinixFunctions.ReaderTypeOption.WriteType)

        ' The connection string uses the entered administrator credentials, so every
        ' ExecuteDatabase call below runs with that account's rights.
        CLVar.GenTool.ConnectionString = CLVar.GenTool.DatabaseCreationConString("Localhost", CLVar.LocaldbUsername, txtMySQLUsername.Text, txtMySQLPassword.Text)
        Dim SQL As String = ""
        Try
            ' MySQL keys account rows on host plus user, so the insert below is a REPLACE: it removes
            ' the old localhost row only when the new one is stored.
            Me.Enabled = False
            Me.Text = "Please wait while database is tuned."
            ' Single quotes are doubled before being embedded, so a name like O'Neil becomes
            ' O''Neil inside the SQL literal. PASSWORD() hashes on the server. The 28 privilege
            ' columns each get 'Y', and the last four values fill ssl_type, ssl_cipher,
            ' x509_issuer and x509_subject in order.
            SQL = "replace into mysql.user ( host, user, password, " & _
                             "select_priv, insert_priv, update_priv, delete_priv, " & _
                             " create_priv, drop_priv, reload_priv, shutdown_priv, " & _
                             "process_priv, " & _
                             " file_priv, grant_priv, references_priv, index_priv, alter_priv ," & _
                             "Show_db_priv , Super_priv, Create_tmp_table_priv," & _
                             "Lock_tables_priv, Execute_priv, Repl_slave_priv," & _
                             "Repl_client_priv, Create_view_priv, Show_view_priv," & _
                             "Create_routine_priv, Alter_routine_priv, Create_user_priv, Event_priv, Trigger_priv," & _
                             "ssl_type, ssl_cipher, x509_issuer, x509_subject) " & _
                             "values ( 'localhost', '" & Replace(CLVar.LocaldbUsername, "'", "''") & "', PASSWORD('" & Replace(CLVar.LocaldbPassword, "'", "''") & "'), " & _
                             "'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y'," & _
                             "'Y', 'Y', 'Y', 'Y', 'Y','Y','Y','Y','Y','Y','Y','Y','Y','Y','Y','Y','Y','Y','Y' ,' ','p','p','p' )"

            ' Only this statement's result decides success; the second insert's result is not
            ' recorded.
            _ProcessStatus = CLVar.GenTool.ExecuteDatabase(SQL, False)
            ' The rows are written directly to the grant table, so the server reloads privileges
            ' for them to take effect.
            CLVar.GenTool.ExecuteDatabase("flush privileges", False)
            ' A second row for the machine's own host name gets only the first 14 privilege
            ' columns, 9 plus 5 'Y' values.
            SQL = "Insert into mysql.user ( host, user, password, " & _
                             "select_priv, insert_priv, update_priv, delete_priv, " & _
                             " create_priv, drop_priv, reload_priv, shutdown_priv, " & _
                             "process_priv, " & _
                             " file_priv, grant_priv, references_priv, index_priv, alter_priv , " & _
                             "ssl_type, ssl_cipher, x509_issuer, x509_subject) " & _
                             "values ( '" & Replace(My.Computer.Name, "'", "''") & "','" & Replace(CLVar.LocaldbUsername, "'", "''") & "', PASSWORD('" & Replace(CLVar.LocaldbPassword, "'", "''") & "'), " & _
                             "'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', " & _
                             "'Y', 'Y', 'Y', 'Y', 'Y' ,' ','p','p','p' )"

            CLVar.GenTool.ExecuteDatabase(SQL, False)
            CLVar.GenTool.ExecuteDatabase("flush privileges", False)
            Application.DoEvents()
            If _ProcessStatus Then
                Me.Text = "You Have Successfuly Tuned SMS BLAST TOOL 7.0 To Your MySQL Server"
                Me.Enabled = True
            Else
                Me.Text = "Tuning error please try again"
                MessageBox.Show("Either your user name or password is entered incorectly, for you to use this software Tune Tuned SMS BLAST TOOL 7.0 To Your MySQL Server", "Access denied to Db Server", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            Me.Dispose()
            System.Threading.Thread.Sleep(2000)
        Catch ex As Exception
            Me.Enabled = True
            ' The logged entry pairs the exception message with the local time it happened.
            CLVar.GenTool.SaveInitialError(ex.Message & vbCrLf & Now.ToLocalTime.ToString)
            MessageBox.Show("Either your user name or password is entered incorectly, for you to use this software Tune X-Mobile Office X-ShopV7 To Your MySQL Server", "Access denied to Db Server", MessageBoxButtons.OK, MessageBoxIcon.Error)
            _ProcessStatus = False
        End Try

    End Sub



    Private Sub btnTune_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTune.Click
        TuneDB()
    End Sub

    Private Sub X_Tune_MobileOffice_To_MySQL_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Choosing the first entry when the form appears means TuneDB always finds a database type
        ' selected.
        cboDBType.SelectedIndex = 0
    End Sub

    Private Sub cboDBType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDBType.SelectedIndexChanged

    End Sub
End Class
