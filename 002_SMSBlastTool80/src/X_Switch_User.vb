''' <summary>
''' A login dialog for switching the current user. When the caller sets QuitIfNotCorrect, closing
''' the dialog without a successful login disposes the main form and ends the program. QuitAtSpot is
''' the flag shared by the handlers. It starts True, and Shown, btnSwitcher and NorvinixButton2
''' clear it. Only a successful login sets it back, and FormClosing checks it.
''' </summary>
Public Class X_Switch_User
    Friend QuitIfNotCorrect As Boolean
    Dim QuitAtSpot As Boolean = True

    Private Sub X_Switch_User_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If QuitIfNotCorrect Then
            If QuitAtSpot = False Then
                'This means user didn't login correctly
                DontAskClose = True
                Try
                    frmGlobalSMSCenter.Dispose()
                    End
                Catch ex As Exception
                End Try
            End If
        End If
    End Sub

    Private Sub X_Switch_User_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If QuitIfNotCorrect Then
            QuitAtSpot = False
        End If
    End Sub

    Private Sub btnSwitcher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSwitcher.Click
        If QuitIfNotCorrect Then
            QuitAtSpot = False
        End If
        ' Saved before the lookup so that a change of user can be detected afterwards.
        Dim UID As Integer = UserID
        ' Closed below, not disposed: Mono re-enables the windows this dialog disabled only on close.
        If GenTool.GetUserInformation(Nothing, txtUserName.Text, txtPassword.Text, False, True) Then
            QuitAtSpot = True
            If Not UID = UserID Then
                CloseOtherForms()
            End If
            ' Zero turns auto-switching off. Any other value starts the timer ticking every 1000
            ' ms.
            If AutoSwitchTime = 0 Then
                frmGlobalSMSCenter.TimerAutoSwitch.Enabled = False
            Else
                frmGlobalSMSCenter.TimerAutoSwitch.Enabled = True
                frmGlobalSMSCenter.TimerAutoSwitch.Interval = 1000
                frmGlobalSMSCenter.TimerAutoSwitch.Start()
            End If
            Try
                Me.Close()
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub txtPassword_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPassword.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The handler never reads its arguments, so passing Nothing works.
            btnSwitcher_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub NorvinixButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NorvinixButton2.Click
        If QuitIfNotCorrect Then
            ' With the flag on, this close goes through FormClosing's quit path.
            QuitAtSpot = False
        End If
        Me.Close()
    End Sub
End Class
