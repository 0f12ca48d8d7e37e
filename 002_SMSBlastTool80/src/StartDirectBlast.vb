''' <summary>
''' Sends the SMS messages stored in the Draft table for one group transaction code, one row at a
''' time, and tracks each row's status and send attempts. The Shown handler loads the group into the
''' form's grid. The Continue, Retry and Resend buttons each narrow or rebuild FinalSQL before
''' calling IntializedBlast. IntializedBlast starts timeChecker and runs ProceedTheBlast, which
''' loops over the rows and calls the SOAP service for each one. When the loop ends it sets
''' IsProcessFinished, and on its next tick timeChecker refills the grid and re-enables the buttons.
''' </summary>
Public Class StartDirectBlast
    Private CompleteSQL As String = ""
    Private FinalSQL As String = ""
    Private IsFreshBlast As Boolean
    Private _xgTransCode As String
    ''' <summary>
    ''' Chooses which service method is called for each row: xSendBulkSMS when True, AutoBulkSMS
    ''' otherwise.
    ''' </summary>
    Friend isSMSDirect As Boolean


    ''' <summary>
    ''' Running count of sent messages, reset at the start of each blast and reported by
    ''' MakeFinallMsg.
    ''' </summary>
    Private CalMsgSent As Long = 0
    Private MsgAttempt As Long = 0
    Private MsgSender As String
    Private MsgStatus As String
    Private NewMobile As String
    Private NewMsg As String
    Private TransCode As String
    Private GTransCode As String
    Private MsgType As String
    Private RecordSN As String
    Private MsgSysID As String
    Public Property xgTransCode() As String
        Get
            Return _xgTransCode
        End Get
        Set(ByVal value As String)
            _xgTransCode = value
        End Set
    End Property

    ''' <summary>
    ''' Retry and Resend are set here, but IntializedBlast disables all three buttons straight away,
    ''' so they stay off until timeChecker sees the blast finish.
    ''' </summary>
    Public Sub BlastBeginNow()
        btnRetry.Enabled = False
        btnResend.Enabled = True
        IntializedBlast()
    End Sub
    ''' <summary>
    ''' Runs on the caller's thread and pumps messages with DoEvents between steps, so the progress
    ''' form's Cancel flag and the timers are still handled while the loop runs.
    ''' </summary>
    Private Sub ProceedTheBlast()
        Try

            IsProcessFinished = False
            Dim frm As New SendSMSProcess
            frm.CancelStartedProcess = False
            frm.Show()
            frm.PleaseWait1.Visible = True
            frm.PleaseWait1.LabelName = "Please stand by while system blasts your message"
            ' A separate, unshown grid loaded from FinalSQL; the loop reads and updates this copy,
            ' not the form's grid.
            Dim grd As New NorvinixGridView
            grd.AutoNumberFirstRows = True
            grd.CommandText = FinalSQL
            grd.FillGrid()
            Dim soapx As SMS_Blast_Tool_8._0.xsmsblast.mitatiasmsBlast
            soapx = CLVar.GenTool.MakeSoapLink()
            Dim i As Short = 0
            ' The send total starts at zero for every blast.
            CalMsgSent = 0
            ' The cell indexes below follow the column order of CompleteSQL: 0 SN, 1 RecordNo
            ' (sysID), 2 Mobile, 3 Message, 4 Status, 5 Sender, 6 SendAttempt, 7 msgtype, 8
            ' TransCode, 9 GTransCode.
            For X As Long = 0 To grd.RowCount - 1
                CLVar.GenTool.Docountering(frm.Bar1, frm.lblCounter, grd.RowCount, X + 1, "")
                Application.DoEvents()
                RecordSN = grd.Rows(X).Cells(0).Value
                MsgSysID = grd.Rows(X).Cells(1).Value
                NewMobile = grd.Rows(X).Cells(2).Value
                ' A blank mobile ends the whole blast here without calling MakeFinallMsg; the
                ' Finally block still sets IsProcessFinished.
                If NewMobile.Trim = "" Then
                    MessageBox.Show("You cannot use this button to resend this message, please use either of the two buttons", "Command")
                    Exit Sub
                End If
                NewMsg = grd.Rows(X).Cells(3).Value
                MsgStatus = grd.Rows(X).Cells(4).Value
                MsgSender = grd.Rows(X).Cells(5).Value
                ' This attempt is one more than the stored count, e.g. a SendAttempt of 2 gives 3.
                MsgAttempt = Val(grd.Rows(X).Cells(6).Value) + 1
                ' The cell value "Text" maps to 0 and any other value to 1.
                MsgType = IIf(grd.Rows(X).Cells(7).Value = "Text", 0, 1)
                TransCode = grd.Rows(X).Cells(8).Value
                GTransCode = grd.Rows(X).Cells(9).Value

' Retries jump back here, so the row's cells are not read again and the MsgAttempt increased after
' each failure is kept.
Retry:          Application.DoEvents()
                If frm.CancelStartedProcess = True Then
                    ' Answering No clears the flag and continues; Yes reports the total so far and
                    ' ends the blast.
                    If MessageBox.Show("Are you sure you want to CANCEL bulk sms blast", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then frm.CancelStartedProcess = False Else MakeFinallMsg() : Exit Sub
                End If
                frm.PleaseWait1.LabelName = "Blasting message with record no. " & RecordSN
                Application.DoEvents()
                Dim ReturnMsg As String = ""
                ' If the service call throws, ReturnMsg stays empty and is passed to ExtractResult
                ' like any other reply.
                Try
                    If isSMSDirect Then _
                    ReturnMsg = soapx.xSendBulkSMS(CLVar.UniqueCode, CLVar.cUniqueCode, NewMsg, NewMobile, MsgSender, MsgType, TransCode, CLVar.StaffNameFull & " on " & My.Computer.Name) _
                    Else ReturnMsg = soapx.AutoBulkSMS(CLVar.UniqueCode, CLVar.cUniqueCode, NewMsg, NewMobile, MsgSender, MsgType, TransCode, CLVar.StaffNameFull & " on " & My.Computer.Name)
                Catch ex As Exception

                End Try
                Dim RecieptMsgType As String = CLVar.GenTool.ExtractResult(ReturnMsg)
                ' An extracted result of "1" counts as success: the Draft row and the grid cell
                ' are marked 'success', and the count from getBlastValue is added to the total.
                If RecieptMsgType = "1" Then
                    frm.PleaseWait1.LabelName = "Blasting message with record no. " & RecordSN & " was successful,message continues..."
                    Application.DoEvents()
                    SQL = "Update draft Set Status='success' Where sysID=" & CLVar.GenTool.addbackslash(MsgSysID, NorvinixFunctions.DBType.DBString, False)
                    CLVar.GenTool.ExecuteSQL(SQL)
                    grd.Rows(X).Cells(4).Value = "success"
                    CalMsgSent += CLVar.GenTool.getBlastValue(NewMobile, NewMsg)
                ElseIf Strings.Left(RecieptMsgType, "SERVER RETURNS~~~".Length) = "SERVER RETURNS~~~" Then
                    MessageBox.Show(Replace(RecieptMsgType, "SERVER RETURNS~~~", ""), "Fail") : MakeFinallMsg() : Exit Sub
                Else
                    ' Whichever retry option is checked, the row is marked fail in the grid. If no
                    ' option is checked, the Draft table is not updated.
                    grd.Rows(X).Cells(4).Value = "fail"
                    If OPtAutoRetry.Checked = True Then
                        frm.PleaseWait1.LabelName = "Resending the message with record no. " & RecordSN & " " & MsgAttempt & " time(s)"
                        Application.DoEvents()
                        SQL = "Update draft Set SendAttempt=" & MsgAttempt & ",Status='fail' Where sysID=" & CLVar.GenTool.addbackslash(MsgSysID, NorvinixFunctions.DBType.DBString, False)
                        CLVar.GenTool.ExecuteSQL(SQL)
                        ' i is declared once before the loop and is not reset per row. Automatic
                        ' retries continue while it is 4 or less, and after that the user is asked
                        ' before each further retry.
                        i += 1
                        grd.Rows(X).Cells(6).Value = MsgAttempt
                        MsgAttempt += 1
                        ' Each failure stores the attempt number and then increments it. An
                        ' attempt of 3 that fails is written as 3, and the retry is sent as 4.
                        If i <= 4 Then GoTo Retry
                        If MessageBox.Show("Are you sure you want to RESEND this current failed message,Record no. " & RecordSN, "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                            frm.PleaseWait1.LabelName = "Resending the the message with record no. " & RecordSN & " " & MsgAttempt & " time(s)" : GoTo Retry
                        Else
                            GoTo chking
                        End If
                    ElseIf OptPrompt.Checked = True Then
                        SQL = "Update draft Set SendAttempt=" & MsgAttempt & ",Status='fail' Where sysID=" & CLVar.GenTool.addbackslash(MsgSysID, NorvinixFunctions.DBType.DBString, False)
                        CLVar.GenTool.ExecuteSQL(SQL)
                        grd.Rows(X).Cells(6).Value = MsgAttempt
                        MsgAttempt += 1
                        ' The server's reply is shown only when it is not empty.
                        If Not RecieptMsgType = "" Then MessageBox.Show(RecieptMsgType, "Server returns")
                        If MessageBox.Show("Are you sure you want to RESEND this current failed message,Record no. " & RecordSN, "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                            frm.PleaseWait1.LabelName = "Resending the the message with record no. " & RecordSN & " " & MsgAttempt & " time(s)" : GoTo Retry
                        Else
                            GoTo chking
                        End If
                    ElseIf OptNoRetry.Checked = True Then
                        grd.Rows(X).Cells(6).Value = MsgAttempt
                        SQL = "Update draft Set SendAttempt=" & MsgAttempt & ",Status='fail' Where sysID=" & CLVar.GenTool.addbackslash(MsgSysID, NorvinixFunctions.DBType.DBString, False)
                        CLVar.GenTool.ExecuteSQL(SQL)
                    End If
                End If
' Cancel is checked again after every row, including rows the user chose not to resend.
chking:         If frm.CancelStartedProcess = True Then

                    If MessageBox.Show("Are you sure you want to CANCEL bulk sms blast", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then frm.CancelStartedProcess = False Else MakeFinallMsg() : Exit Sub
                End If
            Next
            MakeFinallMsg()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
            MakeFinallMsg()
        Finally
            ' Runs on every exit path, including the Exit Sub lines, so timeChecker always sees
            ' the end of the blast.
            IsProcessFinished = True
        End Try


    End Sub
    Private WithEvents timeChecker As New Timer
    Private IsProcessFinished As Boolean
    Private Sub IntializedBlast()
        btnRetry.Enabled = False
        btnContinue.Enabled = False
        btnResend.Enabled = False

        ' Polls every 200 ms for the blast to finish.
        timeChecker.Interval = 200
        timeChecker.Start()
        ' The flag is cleared before the blast starts. Ticks that run during DoEvents in the loop
        ' see False until the Finally block sets it.
        IsProcessFinished = False
        Me.Text = "Please wait while system blast your messages"
        ' The blast runs on the UI thread: it updates this form's controls, which Mono's drawing
        ' library cannot take from another thread; Docountering's DoEvents keeps the window live.
        ProceedTheBlast()
    End Sub
    Private Sub StartDirectBlast_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Column order here sets the cell indexes used by ProceedTheBlast and btnResend_Click;
        ' column 10 is ReportLocation.
        CompleteSQL = "Select '0' as SN,sysID as RecordNo,GSM as Mobile,MessageBody as Message,Status,SenderName as Sender,SendAttempt,msgtype,TransCode,GTransCode,ReportLocation from Draft "
        FinalSQL = CompleteSQL & " where gTranscode=" & CLVar.GenTool.addbackslash(xgTransCode, NorvinixFunctions.DBType.DBString, False)
        grd.AutoNumberFirstRows = True
        grd.CommandText = FinalSQL
        grd.FillGrid()
    End Sub
    Private Sub btnRetry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetry.Click
        ' Retry sends only the group's rows whose status is 'fail'.
        FinalSQL = CompleteSQL & " where gTranscode=" & CLVar.GenTool.addbackslash(xgTransCode, NorvinixFunctions.DBType.DBString, False) & " AND Status='fail'"
        IsFreshBlast = False
        IntializedBlast()

    End Sub

    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click
        Try
            ' Stops the auto-start countdown so Timer1_Tick cannot call this handler again. Errors
            ' are ignored, for example when a second click finds the timer already disposed.
            Timer1.Enabled = False
            Timer1.Stop()
            Timer1.Dispose()
        Catch ex As Exception

        End Try
        IsFreshBlast = True
        ' Continue sends only the group's rows still marked 'pending'.
        FinalSQL = CompleteSQL & " where gTranscode=" & CLVar.GenTool.addbackslash(xgTransCode, NorvinixFunctions.DBType.DBString, False) & " AND Status='pending'"
        BlastBeginNow()
    End Sub

    Private Sub btnResend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResend.Click
        ' Builds one new pending blast from the whole grid. The message, sender and raw msgtype
        ' text come from the first row, and every row's mobile is joined with commas, e.g.
        ' "A,B,C".
        If MessageBox.Show("Are you sure you want to resend all the messages", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
        Dim x As Long = 0
        NewMsg = grd.Rows(x).Cells(3).Value
        MsgStatus = grd.Rows(x).Cells(4).Value
        MsgSender = grd.Rows(x).Cells(5).Value
        MsgType = grd.Rows(x).Cells(7).Value
        NewMobile = ""
        For y As Long = 0 To grd.RowCount - 1
            If NewMobile = "" Then
                NewMobile = grd.Rows(y).Cells(2).Value
            Else
                NewMobile &= "," & grd.Rows(y).Cells(2).Value
            End If
            Application.DoEvents()
        Next

        Dim ggTransCode As String = grd.Rows(x).Cells(10).Value
        ' BuildPendingBlast returns the new group code. FinalSQL then points at that group, and
        ' the blast runs on it.
        xgTransCode = CLVar.GenTool.BuildPendingBlast(NewMobile, NewMsg, MsgSender, CLVar.BlastOnce, MsgType, "", ggTransCode)
        FinalSQL = CompleteSQL & " where gTranscode=" & CLVar.GenTool.addbackslash(xgTransCode, NorvinixFunctions.DBType.DBString, False)
        grd.CommandText = FinalSQL
        ' RowCount is still the old grid's count, because the CommandText set just above is not
        ' loaded until the next FillGrid.
        CLVar.GenTool.CreateAuditHistory(grd.RowCount & " record send to MESSAGE Queue")
        IsFreshBlast = False
        IntializedBlast()

    End Sub

    Private Sub MakeFinallMsg()
        ' A zero total shows a failure message and leaves Retry as it was. Singular wording is
        ' used for exactly one message.
        If CalMsgSent = 0 Then MessageBox.Show("Message blast was NOT successful", "fail") : Exit Sub
        btnRetry.Enabled = True
        If CalMsgSent <= 1 Then _
            CLVar.GenTool.CreateAuditHistory(CalMsgSent.ToString & " message was sent") Else CLVar.GenTool.CreateAuditHistory(CalMsgSent.ToString & " messages were sent")
        If CalMsgSent <= 1 Then MessageBox.Show(CalMsgSent.ToString & " Message was blasted successfully", "Success") Else MessageBox.Show(CalMsgSent.ToString & " Messages were blasted successfully", "Success")
    End Sub

    ''' <summary>
    ''' Refills the form's grid from its own CommandText, which only the Shown and Resend handlers
    ''' set, not from FinalSQL.
    ''' </summary>
    Private Sub timeChecker_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles timeChecker.Tick
        Try
            If IsProcessFinished = True Then
                timeChecker.Stop()
                timeChecker.Enabled = False
                grd.FillGrid()
                btnRetry.Enabled = True
                btnContinue.Enabled = True
                btnResend.Enabled = True
            End If
        Catch ex As Exception

        End Try
    End Sub
    Dim xCounter As Short = 0
    Dim Iret As Boolean
    ''' <summary>
    ''' Each tick adds one to the countdown. On the 30th tick the blast starts through
    ''' btnContinue_Click; before that the title alternates between the countdown (e.g. tick 10
    ''' shows 20) and a prompt, toggled by Iret.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        xCounter += 1
        If xCounter >= 30 Then 'trigger with 30 seconds
            Me.Text = "Read...Go...SMS blast is triggered automatically"
            btnContinue_Click(Nothing, Nothing)
        ElseIf Not Iret = True Then
            Me.Text = "Waiting.... please click Continue Sending button to trigger sms blast....ready to go by " & 30 - xCounter
            Iret = True
        Else
            Me.Text = "Click Continue Sending button now!"
            Iret = False
        End If
    End Sub

End Class
