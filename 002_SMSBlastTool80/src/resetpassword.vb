''' <summary>
''' Resets the local application login once a remote service approves the request. The click handler
''' loads UniqueCode and cUniqueCode from the config table into CLVar, then sends them with the
''' typed email to the SOAP service's ResetPassword. Only after True and a Yes answer does it
''' overwrite the applicationusers row matching the Username that SingleValue returns. That row gets
''' username sysadm, the encrypted password of master, and RecordStatus 0. Pressing Enter in the
''' email box runs the same handler.
''' </summary>
Public Class resetpassword

    Private Sub btnresetPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnresetPassword.Click
        Try

            CLVar.UniqueCode = CLVar.GenTool.SingleValue("Select UniqueCode from config")
            CLVar.cUniqueCode = CLVar.GenTool.SingleValue("Select cUniqueCode from config")
            Dim svc As xsmsblast.mitatiasmsBlast = CLVar.GenTool.MakeSoapLink
            Dim ok As Boolean
            ok = svc.ResetPassword(CLVar.UniqueCode, txtemail.Text, CLVar.cUniqueCode)
            If ok = True Then
                ' The service is called before this prompt, so answering No still leaves the
                ' remote reset request sent.
                If MessageBox.Show("Are you sure you want to reset your system credential", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
                Dim password As String = CLVar.GenTool.PasswordEncrypt("master") 'Encryption of password
                Dim username As String = CLVar.GenTool.SingleValue("Select Username from applicationusers")
                ' An empty username leaves no row for the Where clause to match, so the update is
                ' skipped.
                If username = "" Then
                    MessageBox.Show("Reset was not successful", "Fail")
                    Exit Sub
                End If
                Dim sql As String = "Update applicationusers SET RecordStatus=0,Username='sysadm',Userpassword=" & CLVar.GenTool.addbackslash(password, NorvinixFunctions.DBType.DBString, False) & " Where Username=" & CLVar.GenTool.addbackslash(username, NorvinixFunctions.DBType.DBString, False)
                If CLVar.GenTool.ExecuteSQL(sql) Then
                    MessageBox.Show("Reset was successful, username: sysadm, password: master", "success")
                    Me.Close()
                Else
                    MessageBox.Show("Reset was not successful", "Fail")
                End If
            Else
                MessageBox.Show("Reset was not successful", "Fail")
            End If
        Catch ex As System.Net.WebException
            MessageBox.Show("Internet connection error,please try again", "Access denied")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Access denied")
        End Try



    End Sub

    Private Sub txtemail_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtemail.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnresetPassword_Click(Nothing, Nothing)
        End If
    End Sub
End Class
