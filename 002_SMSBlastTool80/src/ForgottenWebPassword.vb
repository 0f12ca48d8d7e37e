''' <summary>
''' Collects a password hint, username and date of birth, sends them through the link object from
''' MakeSoapLink to forgottenPassword, and shows the reply in the form's title and notice label.
''' </summary>
Public Class ForgottenWebPassword

    Private Sub btnConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnect.Click
        Try

            ' The hint is checked before the username, so if both are empty only the hint message
            ' appears.
            If txtpasswordHint.Text = "" Then
                MessageBox.Show("You Have Not Eneterd Password Hint ", "No PasswordHint")
                txtpasswordHint.Focus()
                Exit Sub
            ElseIf txtusername.Text = "" Then
                MessageBox.Show("You Have Not Eneterd Your Username", "No Username")
                txtusername.Focus()
                Exit Sub
            End If
            Dim sqlforgott As String
            Dim x As xsmsblast.mitatiasmsBlast


            x = CLVar.GenTool.MakeSoapLink()


            ' dptDOB is sent as its displayed text, not as a parsed date.
            sqlforgott = x.forgottenPassword(dptDOB.Text, txtpasswordHint.Text, txtusername.Text)
            ' Any non-empty reply is shown verbatim, while an empty reply counts as no match.
            If sqlforgott <> "" Then

                Me.Text = "Credential found"
                Me.lblNotice.Text = sqlforgott


            Else
                lblNotice.Text = "Credentials not found"
                Me.Text = "Connection failed"
            End If

        Catch ex As Exception
            ' Failures in building the link or in the call both end here.
            Me.Text = "Connection failed"
            lblNotice.Text = "Connection failed: " & ex.Message

        End Try


    End Sub
End Class
