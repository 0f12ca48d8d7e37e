''' <summary>
''' Manages MySQL login rows in mysql.user so that other machines can connect as the local database
''' user. On load, a checklist is filled from the network computer list. Grant and revoke can run
''' for the checked machines or for one typed name. For each machine the code works with up to three
''' host forms: the name, its address and the name plus ".mshome.net". Grants check for an existing
''' row before inserting, and each change is followed by "flush privileges". All statements go
''' through RunGrantSQL, which turns a failed execution into an exception for the calling handler's
''' Catch, and every value spliced into SQL passes through SqlText.
''' </summary>
Public Class Client_Network_Grant

    Private Sub Client_Network_Grant_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' GetNetworkComputers returns names joined by semicolons, and each piece becomes one item;
        ' an empty return still adds one blank item, because Split on an empty string yields a
        ' single empty element.
        chkSystem.Items.AddRange(CLVar.GenTool.GetNetworkComputers.Split(";"c))
    End Sub

    Private Sub lblSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSelectAll.Click
        SetCheckUnchecked(True)
    End Sub

    Private Sub lblDeselectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDeselectAll.Click
        SetCheckUnchecked(False)
    End Sub

    Private Sub btnGrantAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrantAll.Click
        If MessageBox.Show("Are you sure you want to grant access to the system(s) selected", "Choose either Yes or No", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then Exit Sub

        Dim iret As String = ""
        Dim sys As String = ""
        Dim countSys As Integer = 0
        ' Disabling the form blocks other clicks while the statements run, and the Finally block
        ' turns it back on whether the grant succeeds or throws.
        Me.Enabled = False
        Try
            Dim i As Integer
            For i = 0 To chkSystem.Items.Count - 1
                If chkSystem.GetItemChecked(i) Then
                    countSys += 1
                    sys = chkSystem.Items(i)
                    ' Checking first keeps repeated grants from adding duplicate rows for the same
                    ' user and host; the same check-then-insert pattern is repeated for the
                    ' address and ".mshome.net" forms below.
                    iret = "SELECT USER from mysql.user where user='" & SqlText(CLVar.LocaldbUsername) & "' and host='" & SqlText(sys) & "'"
                    If Not CLVar.GenTool.HasRows(iret) Then
                        ' Remote rows get select, insert, update, delete and create set to 'Y' and
                        ' the remaining listed privileges set to 'N'; the password goes through
                        ' MySQL's PASSWORD() function rather than being stored as typed.
                        iret = "Insert into mysql.user ( host, user, password, select_priv, insert_priv, update_priv, delete_priv, " & _
                               " create_priv, drop_priv, reload_priv, shutdown_priv, process_priv, " & _
                               " file_priv, grant_priv, references_priv, index_priv, alter_priv , ssl_type, ssl_cipher, x509_issuer, x509_subject) values ( '" & SqlText(sys) & "','" & SqlText(CLVar.LocaldbUsername) & "', PASSWORD('" & SqlText(CLVar.LocaldbPassword) & "'), 'Y', 'Y', 'Y', 'Y', 'Y', 'N', 'N', 'N', 'N', 'N', 'N', 'N', 'N', 'N' ,' ','p','p','p' )"
                        RunGrantSQL(iret)
                        ' Rows edited directly in mysql.user take effect only after the server
                        ' reloads its grant tables, so each insert is followed by a flush.
                        RunGrantSQL("flush privileges")
                    End If
                    ' The address replaces the name in sys, which is why the original item is read
                    ' again further down.
                    sys = CLVar.GenTool.getIPAddresses(sys)
                    iret = "SELECT USER from mysql.user where user='" & SqlText(CLVar.LocaldbUsername) & "' and host='" & SqlText(sys) & "'"
                    ' AndAlso tests HasRows first, so the lookup runs even when no address came
                    ' back; only the insert is skipped for an empty address.
                    If Not CLVar.GenTool.HasRows(iret) AndAlso sys <> "" Then
                        iret = "Insert into mysql.user ( host, user, password, select_priv, insert_priv, update_priv, delete_priv, " & _
                               " create_priv, drop_priv, reload_priv, shutdown_priv, process_priv, " & _
                               " file_priv, grant_priv, references_priv, index_priv, alter_priv , ssl_type, ssl_cipher, x509_issuer, x509_subject) values ( '" & SqlText(sys) & "','" & SqlText(CLVar.LocaldbUsername) & "', PASSWORD('" & SqlText(CLVar.LocaldbPassword) & "'), 'Y', 'Y', 'Y', 'Y', 'Y', 'N', 'N', 'N', 'N', 'N', 'N', 'N', 'N', 'N' ,' ','p','p','p' )"
                        RunGrantSQL(iret)
                        RunGrantSQL("flush privileges")
                    End If
                    sys = chkSystem.Items(i)
                    ' Trimming the literal changes nothing; the item is trimmed before the suffix
                    ' is added, so "PC1 " becomes "PC1.mshome.net".
                    sys = Trim(sys) & Trim(".mshome.net")
                    iret = "SELECT USER from mysql.user where user='" & SqlText(CLVar.LocaldbUsername) & "' and host='" & SqlText(sys) & "'"
                    If Not CLVar.GenTool.HasRows(iret) Then
                        iret = "Insert into mysql.user ( host, user, password, select_priv, insert_priv, update_priv, delete_priv, " & _
                              " create_priv, drop_priv, reload_priv, shutdown_priv, process_priv, " & _
                              " file_priv, grant_priv, references_priv, index_priv, alter_priv , ssl_type, ssl_cipher, x509_issuer, x509_subject) values ( '" & SqlText(sys) & "','" & SqlText(CLVar.LocaldbUsername) & "', PASSWORD('" & SqlText(CLVar.LocaldbPassword) & "'), 'Y', 'Y', 'Y', 'Y', 'Y', 'N', 'N', 'N', 'N', 'N', 'N', 'N', 'N', 'N' ,' ','p','p','p' )"
                        RunGrantSQL(iret)
                        RunGrantSQL("flush privileges")
                    End If
                End If
                ' Keeps the form painting during a long loop; the form is disabled, so no other
                ' click runs before it ends.
                Application.DoEvents()
            Next
            ' This step runs after the loop even when no box is checked. It replaces any existing
            ' localhost row for the user with a fresh one that sets every listed privilege to 'Y'
            ' and resets its password to LocaldbPassword.
            RunGrantSQL("delete from mysql.user where user='" & SqlText(CLVar.LocaldbUsername) & "' and host='localhost'")
            iret = "insert into mysql.user ( host, user, password, select_priv, insert_priv, update_priv, delete_priv, " & _
                              " create_priv, drop_priv, reload_priv, shutdown_priv, process_priv, " & _
                              " file_priv, grant_priv, references_priv, index_priv, alter_priv ,Show_db_priv , Super_priv, Create_tmp_table_priv,Lock_tables_priv, Execute_priv, Repl_slave_priv,Repl_client_priv, Create_view_priv, Show_view_priv,Create_routine_priv, Alter_routine_priv, Create_user_priv, Event_priv, Trigger_priv,ssl_type, ssl_cipher, x509_issuer, x509_subject) values ( 'localhost', '" & SqlText(CLVar.LocaldbUsername) & "', PASSWORD('" & SqlText(CLVar.LocaldbPassword) & "'), 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y','Y', 'Y', 'Y', 'Y', 'Y','Y','Y','Y','Y','Y','Y','Y','Y','Y','Y','Y','Y','Y','Y' ,' ','p','p','p' )"
            RunGrantSQL(iret)
            RunGrantSQL("flush privileges")
            ' countSys counts checked items, not rows inserted, so three checked machines that
            ' already had all their rows are still reported as 3.
            MessageBox.Show(countSys.ToString & " system(s) has/have been granted access to server", "Grant process successful", MessageBoxButtons.OK)
            ' Checks are cleared only on success; after a failure they stay set so the same
            ' selection can be retried.
            SetCheckUnchecked(False)
        Catch ex As Exception
            ' Rows inserted for machines earlier in the loop stay in place, because nothing here
            ' undoes them when a later statement fails.
            MessageBox.Show(ex.Message, "Grant process failed", MessageBoxButtons.OK)
        Finally
            Me.Enabled = True
        End Try

    End Sub

    Private Sub btnRevokeAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRevokeAll.Click
        If MessageBox.Show("Are you sure you want to grant access to the system(s) selected", "Choose either Yes or No", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then Exit Sub
        Dim iret As String = ""
        Dim sys As String = ""
        Dim countSys As Integer = 0
        Me.Enabled = False
        Try
            Dim i As Integer
            For i = 0 To chkSystem.Items.Count - 1
                If chkSystem.GetItemChecked(i) Then
                    countSys += 1
                    sys = chkSystem.Items(i)
                    ' Deletes run without an existence check and cover the same three host forms
                    ' the grant creates: name, address and name plus ".mshome.net".
                    RunGrantSQL("delete from mysql.user where user='" & SqlText(CLVar.LocaldbUsername) & "' and host='" & SqlText(sys) & "'")
                    sys = CLVar.GenTool.getIPAddresses(sys)
                    RunGrantSQL("delete from mysql.user where user='" & SqlText(CLVar.LocaldbUsername) & "' and host='" & SqlText(sys) & "'")
                    sys = chkSystem.Items(i)
                    sys = Trim(sys) & Trim(".mshome.net")
                    RunGrantSQL("delete from mysql.user where user='" & SqlText(CLVar.LocaldbUsername) & "' and host='" & SqlText(sys) & "'")
                    ' The flush happens once per machine, after all three of its deletes.
                    RunGrantSQL("flush privileges")
                End If
                Application.DoEvents()
            Next
            MessageBox.Show(countSys.ToString & " system(s) has/have been revoked", "Revoke successful", MessageBoxButtons.OK)
            ' As with grant, the selection is cleared only when every statement succeeded.
            SetCheckUnchecked(False)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Revoke failed", MessageBoxButtons.OK)
        Finally
            Me.Enabled = True
        End Try

    End Sub

    Private Sub btnGrant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrant.Click
        ' An empty box or one holding only spaces stops here.
        If txtSystemName.Text.Trim() = "" Then Exit Sub
        If MessageBox.Show("Are you sure you want to grant access to the system entered", "Choose either Yes or No", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then Exit Sub
        Try
            Dim iret As String = ""
            Dim sys As String = ""
            ' The first row uses the typed text untrimmed, while the suffixed form is trimmed, so
            ' " PC1" gives hosts " PC1" and "PC1.mshome.net".
            sys = txtSystemName.Text
            iret = "SELECT USER from mysql.user where user='" & SqlText(CLVar.LocaldbUsername) & "' and host='" & SqlText(sys) & "'"
            ' A single typed grant adds no address row, unlike the checklist grant.
            If Not CLVar.GenTool.HasRows(iret) Then
                iret = "Insert into mysql.user ( host, user, password, select_priv, insert_priv, update_priv, delete_priv, " & _
                       " create_priv, drop_priv, reload_priv, shutdown_priv, process_priv, " & _
                       " file_priv, grant_priv, references_priv, index_priv, alter_priv , ssl_type, ssl_cipher, x509_issuer, x509_subject) values ( '" & SqlText(sys) & "','" & SqlText(CLVar.LocaldbUsername) & "', PASSWORD('" & SqlText(CLVar.LocaldbPassword) & "'), 'Y', 'Y', 'Y', 'Y', 'Y', 'N', 'N', 'N', 'N', 'N', 'N', 'N', 'N', 'N' ,' ','p','p','p' )"
                RunGrantSQL(iret)
                RunGrantSQL("flush privileges")
            End If
            sys = Trim(sys) & Trim(".mshome.net")
            iret = "SELECT USER from mysql.user where user='" & SqlText(CLVar.LocaldbUsername) & "' and host='" & SqlText(sys) & "'"
            If Not CLVar.GenTool.HasRows(iret) Then
                iret = "Insert into mysql.user ( host, user, password, select_priv, insert_priv, update_priv, delete_priv, " & _
                       " create_priv, drop_priv, reload_priv, shutdown_priv, process_priv, " & _
                       " file_priv, grant_priv, references_priv, index_priv, alter_priv , ssl_type, ssl_cipher, x509_issuer, x509_subject) values ( '" & SqlText(sys) & "','" & SqlText(CLVar.LocaldbUsername) & "', PASSWORD('" & SqlText(CLVar.LocaldbPassword) & "'), 'Y', 'Y', 'Y', 'Y', 'Y', 'N', 'N', 'N', 'N', 'N', 'N', 'N', 'N', 'N' ,' ','p','p','p' )"
                RunGrantSQL(iret)
                RunGrantSQL("flush privileges")
            End If
            MessageBox.Show("Grant Successful", "Ok")
            ' The box is cleared only on success, so a failed name stays available to edit.
            txtSystemName.Clear()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Grant failed", MessageBoxButtons.OK)
        End Try

    End Sub

    ''' <summary>
    ''' Deletes the row whose host equals the typed text exactly and its ".mshome.net" row; address
    ''' rows for that machine stay.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If txtSystemName.Text = "" Then Exit Sub
        If MessageBox.Show("Are you sure you want to grant access to the system(s) selected", "Choose either Yes or No", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then Exit Sub
        Dim sys As String = ""
        Try
            sys = txtSystemName.Text
            ' Deleting a host form that has no row is sent the same way as any other delete.
            RunGrantSQL("delete from mysql.user where user='" & SqlText(CLVar.LocaldbUsername) & "' and host='" & SqlText(sys) & "'")
            sys = Trim(sys) & Trim(".mshome.net")
            RunGrantSQL("delete from mysql.user where user='" & SqlText(CLVar.LocaldbUsername) & "' and host='" & SqlText(sys) & "'")
            RunGrantSQL("flush privileges")
            MessageBox.Show("System has been revoked", "Revoke successful", MessageBoxButtons.OK)
            txtSystemName.Clear()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Revoke failed", MessageBoxButtons.OK)
        End Try

    End Sub

    ''' <summary>
    ''' The argument is the checked state applied to every item: True for select all, False for
    ''' deselect all and after each successful batch.
    ''' </summary>
    Private Sub SetCheckUnchecked(ByVal iret As Boolean)
        Dim i As Integer
        For i = 0 To chkSystem.Items.Count - 1
            chkSystem.SetItemChecked(i, iret)
        Next
    End Sub

    'ExecuteDatabase returns False rather than throwing, so a failed statement is raised here for
    'the handler's Catch to report.
    Private Sub RunGrantSQL(ByVal sql As String)
        ' The exception message is GenTool.CommandText, which the calling handler shows in its
        ' failure message box.
        If Not CLVar.GenTool.ExecuteDatabase(sql, True) Then Throw New Exception(CLVar.GenTool.CommandText)
    End Sub

    'Escapes a value for use inside a quoted MySQL string literal.
    Private Function SqlText(ByVal value As String) As String
        ' Nothing becomes an empty string, so the surrounding quotes produce the literal ''.
        If value Is Nothing Then Return ""
        ' Backslashes are doubled because MySQL treats them as escapes, and quotes are doubled so
        ' they cannot close the literal; for example, O'Neil\x becomes O''Neil\\x.
        Return value.Replace("\", "\\").Replace("'", "''")
    End Function
End Class
