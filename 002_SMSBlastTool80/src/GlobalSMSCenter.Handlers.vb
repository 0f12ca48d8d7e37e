Partial Class GlobalSMSCenter

    ''' <summary>
    ''' Ticks every 5 seconds (Shown). The licence check runs at the first tick and then hourly;
    ''' the modem/mail work runs every FetchTaskSecond seconds and the automatic contact upload
    ''' every FetchSchedule seconds, each on its own thread and never twice at once. The timer
    ''' is off while a tick runs, so the activation dialogs cannot stack.
    ''' </summary>
    Private Sub Timer4Download_Tick(ByVal sender As Object, ByVal e As EventArgs)
        Timer4Download.Enabled = False
        Try
            If checkCounter Mod 720 = 0 Then CheckActivation()
            checkCounter += 1
            smsBlastCounter += 1
            If smsBlastCounter * 5 >= CLVar.FetchTaskSecond Then
                smsBlastCounter = 0
                If thBlastPhone Is Nothing OrElse Not thBlastPhone.IsAlive Then
                    thBlastPhone = New System.Threading.Thread(AddressOf SubCompleteCode)
                    thBlastPhone.IsBackground = True
                    thBlastPhone.Start()
                End If
            End If
            downloadCounter += 1
            ' The DB Net upload is not offered on the General Version (as in X_Utilities).
            If CLVar.AutomAticUpload AndAlso CLVar.UniqueCode <> "111111111111" AndAlso downloadCounter * 5 >= CLVar.FetchSchedule Then
                downloadCounter = 0
                If thuploadUpdate Is Nothing OrElse Not thuploadUpdate.IsAlive Then
                    thuploadUpdate = New System.Threading.Thread(Sub()
                                                                     CLVar.GenTool.DontShowProgressBar = True
                                                                     CLVar.GenTool.goUploadData()
                                                                 End Sub)
                    thuploadUpdate.IsBackground = True
                    thuploadUpdate.Start()
                End If
            End If
        Catch ex As Exception
            CLVar.GrabError(ex.Message, "Timer4Download_Tick")
        Finally
            Timer4Download.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Logs the user off and asks for a login; closing the login without logging in ends the
    ''' program, as the idle lock does.
    ''' </summary>
    Private Sub mnuHomeLogOut_Click(ByVal sender As Object, ByVal e As EventArgs)
        CLVar.GenTool.CreateAuditHistory("Logged Out")
        TimerAutoSwitch.Enabled = False
        Dim x As New X_Switch_User
        x.QuitIfNotCorrect = True
        x.ShowDialog()
    End Sub
End Class
