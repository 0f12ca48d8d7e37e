''' <summary>
''' Lets the signed-in user change their password: the encrypted old password must match the
''' applicationusers row for CLVar.UserID before the encrypted new one is written.
''' </summary>
Public Class ChangePassword

    Private Sub btnSaveRecord_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSaveRecord.Click
        ' The match compares encrypted text, so PasswordEncrypt must give the same output for the
        ' same input.
        If CLVar.GenTool.HasRows("Select sysID from applicationusers where UserPassword='" & CLVar.GenTool.PasswordEncrypt(txtOldPassword.Text).Replace("'", "''") & "' And SysID=" & CLVar.UserID.ToString) Then
            ' Answering No leaves the form open with nothing changed.
            If (MessageBox.Show("Are you sure you want to update your password", "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No) Then Return
            CLVar.GenTool.ExecuteSQL("Update applicationusers set UserPassword='" & CLVar.GenTool.PasswordEncrypt(txtNewPassword.Text).Replace("'", "''") & "' where SysID=" & CLVar.UserID.ToString)
            MessageBox.Show("Password updated successfully", "Success")
            ' The form closes only after a successful update.
            Dispose()
        Else
            MessageBox.Show("You password is not found", "Access denied", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
