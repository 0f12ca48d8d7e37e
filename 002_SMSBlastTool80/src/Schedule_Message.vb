''' <summary>
''' Lets the user schedule an SMS to comma-separated mobile numbers and shows what it will cost
''' before sending. The message and mobile TextChanged handlers share RecipientCount and both
''' recompute CLVar.Qty2Send as recipients times the credits GenTool.getWholeWord returns, showing
''' the projected balance in the title bar. btnSMS_Click validates and confirms, then checks the
''' user's quota unless CLVar.SystemConfigRight is set. When no port is chosen it schedules through
''' the web service, then deducts the quota and saves a draft record. Other handlers check the
''' balance, import addresses, read the server clock and open the schedule editor.
''' </summary>
Public Class Schedule_Message
    ''' <summary>
    ''' Set by txtmobile_TextChanged to the number of comma-separated entries and read by
    ''' txtmsg_TextChanged, which treats 0 as one recipient.
    ''' </summary>
    Private RecipientCount As Long = 0

    Private WithEvents timerSend As New Timer
    Private CheckFinised As Boolean
    Private resultBalance As String = ""

    Private Sub txtmsg_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmsg.TextChanged
        ' Any exception is swallowed, so the title and counter keep their previous values.
        Try
            If txtmsg.Text = "" Then Exit Sub
            CLVar.TotalCr = GenTool.getWholeWord(txtmsg.Text)
            ' Before any number is typed the count is 0, so the cost shown is that of one
            ' recipient.
            RecipientCount = IIf(RecipientCount = 0, 1, RecipientCount)

            ' Example: 3 recipients and getWholeWord returning 2 give Qty2Send 6; a credit count
            ' of 0 is charged as 1.
            CLVar.Qty2Send = RecipientCount * IIf(CLVar.TotalCr = 0, 1, CLVar.TotalCr)

            ' The projected balance is QtyLeft minus Qty2Send and can go negative.
            Text = "Account details: After sending: " & CLVar.Qty2Send.ToString & " sms :: you have " & Format$(CLVar.QtyLeft - (CLVar.Qty2Send), "0,0") & " : Account Balance:: " & Format$(CLVar.QtyLeft, "0,0")

            If Len(txtmsg.Text) = 1 Then
                lblCounter.Text = Len(txtmsg.Text) & " Xter (" & CLVar.TotalCr.ToString & ")"
            Else
                lblCounter.Text = Len(txtmsg.Text) & " Xters (" & CLVar.TotalCr.ToString & ")"
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtmobile_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtmobile.KeyPress
        Const Titles As String = "1234567890,"
        ' Only digits, comma and backspace (character code 8) are accepted; other keys are marked
        ' handled and dropped.
        If InStr(Titles, e.KeyChar) = 0 And Asc(e.KeyChar) <> 8 Then e.Handled = True
    End Sub
    Private Sub txtmobile_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmobile.TextChanged

        Try
            CLVar.TotalCr = GenTool.getWholeWord(txtmsg.Text)

            Dim GetMobileArray As String()

            ' Empty entries still count: "0801,0802," splits into 3 elements.
            GetMobileArray = txtmobile.Text.Split(","c)
            RecipientCount = GetMobileArray.Length

            CLVar.Qty2Send = GetMobileArray.Length * IIf(CLVar.TotalCr = 0, 1, CLVar.TotalCr)
            ' An empty box still splits into one element, so the cost is forced to 0 here, but
            ' RecipientCount stays 1.
            CLVar.Qty2Send = IIf(txtmobile.Text = "", 0, CLVar.Qty2Send)
            Text = "After sending: " & CLVar.Qty2Send.ToString & " sms :: you have " & Format$(CLVar.QtyLeft - (CLVar.Qty2Send), "0,0")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtPassword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            ' Enter in the password box runs the same balance check as the login button.
            btnLogin_Click(sender, e)
        End If
    End Sub

    Private Sub txtUserName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUserName.TextChanged
        ' btnLogin_Click reads this trimmed value to decide whether credentials exist.
        CLVar.WebUserName = txtUserName.Text.Trim
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Dispose()
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Dim pk As Integer
        pk = MessageBox.Show("Are you sure you want to refresh the form", "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If pk = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        ' After clearing, the remembered user name and the sender name are put back, and the
        ' sender name is locked again when FixIt is set.
        GenTool.ClearControls(Me)
        If CLVar.RememberPassword Then
            txtUserName.Text = CLVar.WebUserName
        End If
        txtName.Text = CLVar.SendersName
        If CLVar.FixIt Then
            txtName.ReadOnly = True

        End If
    End Sub
    Private Sub btnSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMS.Click

        Try

            ' AuthenticateMessage validates the inputs; a False result aborts before any
            ' confirmation.
            Dim IsOk As Boolean = GenTool.AuthenticateMessage(txtmobile, txtmsg, txtName, Nothing, chkValidate, chkFormatWithZip)
            If Not IsOk Then Exit Sub
            Dim pk As Integer
            pk = MessageBox.Show("Are your sure you want to schedule this message to destination entered", "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If pk = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

            ' The generated SQL is only stored in GenTool.CommandText here.
            GenTool.CommandText = GenTool.GenerateSQL(Me, "Draft", "", True)
            If Not CLVar.SystemConfigRight Then
                ' Uses the Qty2Send from the last text change. Example: MaxSMS 10 and Qty2Send 12
                ' give -2, so scheduling is refused.
                If CLVar.MaxSMS - CLVar.Qty2Send < 0 Then
                    MessageBox.Show("You have exceeded the privilege given to you.", "SMS exhausted", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            End If

            Dim messageStatus As String = "schedule"
            ' uniqueCode goes to both the server and the draft record; draftCode only to the
            ' draft.
            Dim uniqueCode As String = GenTool.GenerateRNDCode(True, True) & GenTool.GenerateUniqueCode & GenTool.GenerateRNDCode(True, True) & GenTool.GenerateUniqueCode
            Dim draftCode As String = GenTool.GenerateRNDCode(True, True) & GenTool.GenerateUniqueCode & GenTool.GenerateRNDCode(True, True) & GenTool.GenerateUniqueCode
            ' The server is contacted only when no port name is chosen; otherwise the status stays
            ' "schedule" and only the local draft is saved.
            If cboPortname.Text = "" Then
                Dim websms As xsmsblast.mitatiasmsBlast = GenTool.MakeSoapLink()
                Try
                    ' A checked chkmsgOption sends 0, otherwise 1; the draft later records the
                    ' same choice as "Text" or "Flash".
                    Dim res As String = websms.scheduleMessage(CLVar.UniqueCode, CLVar.cUniqueCode, txtmsg.Text, txtmobile.Text, txtName.Text, IIf(chkmsgOption.Checked, 0, 1), uniqueCode, schDate.Text, sExpiresdate.Text, schTime.Text, CLVar.StaffNameFull & " on " & My.Computer.Name)
                    Dim extractRes As String = GenTool.ExtractResult(res)

                    ' Reply handling: "1" means success, and text starting with "SERVER
                    ' RETURNS~~~" is shown without that prefix. Anything else counts as a
                    ' connection failure. Every failure exits before the quota is touched or a
                    ' draft is saved.
                    If extractRes = "1" Then
                        messageStatus = "schedule-success"
                    ElseIf Microsoft.VisualBasic.Left(extractRes, "SERVER RETURNS~~~".Length) = "SERVER RETURNS~~~" Then
                        MessageBox.Show(Replace(extractRes, "SERVER RETURNS~~~", ""), "Fail")
                        Exit Sub
                    Else
                        MessageBox.Show("The system could not schedule this message because connection to the server failed", "Internet timeout")
                        Exit Sub
                    End If

                Catch EX As Exception
                    MessageBox.Show("Internet timeout,please connect to internet and try again", "Internet timeout")
                    Exit Sub
                End Try
            End If

            If Not CLVar.SystemConfigRight Then
                ' Qty2Send is subtracted both from the in-memory MaxSMS and from the user's
                ' QtySent column.
                CLVar.MaxSMS = CLVar.MaxSMS - CLVar.Qty2Send
                GenTool.ExecuteSQL("Update applicationusers set QtySent=QtySent-" & CLVar.Qty2Send.ToString & " where sysID=" & CLVar.UserID.ToString)
            End If

            ' The saved status is "schedule-success" after a server success, or "schedule" when a
            ' port was chosen.
            If GenTool.GoSaveDraftMsg(txtmsg.Text, txtmobile.Text, txtName.Text, messageStatus, uniqueCode, "", IIf(chkmsgOption.Checked, "Text", "Flash"), draftCode, "Schedule") = True Then
                GenTool.CreateAuditHistory("Scheduled SMS")
                MessageBox.Show("Message successfully scheduled", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
                GenTool.ClearControls(Me)
            Else
                MessageBox.Show("Message scheduled failed", "Failure", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ' Unexpected errors are logged through GrabError with the window title as context.
            GrabError(ex.Message, Text)
            MsgBox("Error occured please try again", MsgBoxStyle.Critical, "Error")
        End Try

    End Sub
    Private Sub Send_SMS_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        txtUserName.Text = CLVar.WebUserName
        txtName.Text = CLVar.SendersName
        If CLVar.FixIt Then
            txtName.ReadOnly = True
        End If
        btnSMS.Text = "&Schedule Now"
        ' The label's visibility follows the port selector's.
        Label4.Visible = cboPortname.Visible
    End Sub

    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        Try
            ' Both the stored password and the user name must be non-empty.
            If CLVar.WebPassword = "" Or CLVar.WebUserName = "" Then
                MessageBox.Show("You have not entered your authentication data", "Error", MessageBoxButtons.OK)
                Exit Sub
            End If
            Text = "Connecting to the server please wait"
            ' DoEvents lets the new title paint before the blocking balance call.
            Application.DoEvents()
            GenTool.getSMSBalance(Me, btnLogin)
        Catch ex As Exception
            GrabError(ex.Message, "btnLogin_Click::: " & Text)
            Text = "Could not connect to the server please try again"
            MessageBox.Show("Error occured... please try again", "Failed", MessageBoxButtons.OK)
        End Try


    End Sub
    Private Sub btnImport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnImport.Click
        Try
            Dim v As New AddressBookIMport()
            ' The import form is given this form and the ScheduleSMS type so that picked contacts
            ' come back here.
            v.DestinationForm = Me
            v.SendToType = CLVar.SendTypeForm.ScheduleSMS
            v.Show()
        Catch ex As Exception
            GrabError(ex.Message, "btnImport_Click::: " & Text)
            MessageBox.Show("Error occured... please try again", "Failed", MessageBoxButtons.OK)
        End Try
    End Sub

    Private Sub schTime_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles schTime.LostFocus
        Dim schDay As Date
        ' An unparsable date falls back to today before being combined with the chosen time.
        If Not Date.TryParse(schDate.Text, schDay) Then schDay = Today
        ' Example: with today's date and 09:00 chosen at 10:30, the time is rejected and reset to
        ' now.
        If schDay.Date.Add(schTime.Value.TimeOfDay) <= Now Then
            MsgBox("You can't schedule with such time", MsgBoxStyle.Information, "Backward time")
            schTime.Value = Now
            Exit Sub
        End If
    End Sub

    Private Sub btnGetServerDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetServerDate.Click
        Try
            lblHoverControl.Text = "Please wait while the system connects to the server"
            Application.DoEvents()
            Dim websms As xsmsblast.mitatiasmsBlast
            websms = GenTool.MakeSoapLink()
            ' This query goes through getTextLevel, prefixed with the encrypted machine name and a
            ' "|||" separator; an empty reply counts as failure.
            Dim sqlQuery As String = "Select now()"


            Dim ServerDate As String = websms.getTextLevel(CLVar.UniqueCode, GenTool.EncryptSQL(My.Computer.Name) & "|||" & sqlQuery, My.Computer.Name)

            If ServerDate = "" Then
                MessageBox.Show("Connection to the server failed", "Internet timeout")
                Exit Sub
            End If
            txtWebTime.Text = ServerDate
        Catch ex As Exception
            MessageBox.Show("Connection to the server failed", "Internet timeout")
        End Try
    End Sub

    Private Sub btnModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModify.Click
        Try
            Dim v As New frmfetchSchedule
            ' Any error while opening the schedule editor is swallowed without a message.
            v.Show()
        Catch ex As Exception
        End Try
    End Sub
End Class
