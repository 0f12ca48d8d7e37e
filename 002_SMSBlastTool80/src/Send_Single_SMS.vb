''' <summary>
''' Composes one SMS for one or more comma-separated mobile numbers, prices it in credits, and then
''' sends it, saves it as a draft or for approval, or passes it to a scheduling or modem form. The
''' text-change handlers keep RecipientCount and the shared CLVar.TotalCr and CLVar.Qty2Send
''' current, and show the projected balance in the title bar. Sending runs in a fixed order:
''' AuthenticateMessage validation, a credit warning, a per-user quota check, building a pending
''' blast, starting it, then disposing the form. The schedule and modem buttons copy field values
''' into another form by matching control names, then dispose this one.
''' </summary>
Public Class Send_Single_SMS
    ''' <summary>
    ''' Tag passed to GoSaveDraftMsg and BuildPendingBlast to mark these records as coming from the
    ''' single-send form; Shown sets it to "single" again.
    ''' </summary>
    Private ReportLocation As String = "single"
    Private HasSMSCompleted As Boolean
    ''' <summary>
    ''' Holds the number of comma-separated entries from the last mobile-box edit; the message
    ''' handler uses it to price the message, and it decides whether the speed chooser is shown.
    ''' </summary>
    Private RecipientCount As Long = 0
    Private WithEvents timerSend As New Timer
    Private CheckFinised As Boolean
    Private resultBalance As String = ""
    Private Sub txtmsg_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtmsg.TextChanged
        Try
            If txtmsg.Text = "" Then Exit Sub
            ' Credits per message come from the message text; the cost is recipients times
            ' credits, e.g. 3 recipients at 2 credits gives Qty2Send 6, and a QtyLeft of 100 gives
            ' "you have 94" in the title.
            CLVar.TotalCr = CLVar.GenTool.getWholeWord(txtmsg.Text)
            ' Before any number is typed the count is 0, so one recipient is assumed and the cost
            ' is at least one message.
            RecipientCount = IIf(RecipientCount = 0, 1, RecipientCount)
            ' A zero credit count is priced as one credit, so a short message still costs one per
            ' recipient.
            CLVar.Qty2Send = RecipientCount * IIf(CLVar.TotalCr = 0, 1, CLVar.TotalCr)
            Text = "Account details: After sending: " & CLVar.Qty2Send.ToString & " sms :: " _
            & "you have " & Format(CLVar.QtyLeft - CLVar.Qty2Send, "0,0") & " : Account Balance:: " & Format(CLVar.QtyLeft, "0,0")
            ' The label shows the character count with "Xter" for a single character and "Xters"
            ' otherwise, plus the credit count in brackets.
            If Len(txtmsg.Text) = 1 Then
                lblCounter.Text = Len(txtmsg.Text) & " Xter" & " (" & CLVar.TotalCr.ToString & ")"
            Else
                lblCounter.Text = Len(txtmsg.Text) & " Xters" & " (" & CLVar.TotalCr.ToString & ")"
            End If
        Catch ex As Exception
        End Try
   
    End Sub
    Private Sub txtmobile_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtmobile.KeyPress
        With e

            Dim str As String = "1234567890,"

            ' Keeps only digits, commas and backspace (character code 8); any other key is marked
            ' Handled so it never reaches the box.
            If InStr(str, .KeyChar) = 0 And Asc(.KeyChar) <> 8 Then .Handled = True Else Exit Sub

        End With
    End Sub
    Private Sub txtmobile_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtmobile.TextChanged
        Try
            ' Credits are recomputed here as well, because changing the recipients changes the
            ' total even when the message is unchanged.
            CLVar.TotalCr = CLVar.GenTool.getWholeWord(txtmsg.Text)
            ' Each comma-separated piece counts as one recipient, e.g. "a,b,c" gives 3.
            Dim result() As String = txtmobile.Text.Split(",")
            RecipientCount = result.Length
            CLVar.Qty2Send = result.Length * IIf(CLVar.TotalCr = 0, 1, CLVar.TotalCr)
            ' Split on empty text still returns one element, so a blank box would count as one
            ' recipient; the count is set to zero instead.
            If txtmobile.Text = "" Then CLVar.Qty2Send = 0
            Text = "Account details: After sending: " & CLVar.Qty2Send.ToString & " sms :: " _
            & "you have " & Format(CLVar.QtyLeft - CLVar.Qty2Send, "0,0") & " : Account Balance:: " & Format(CLVar.QtyLeft, "0,0")
            ' The blast-speed chooser appears only when the recipients exceed CLVar.BlastOnce, the
            ' value Load puts in that combo.
            If RecipientCount > CLVar.BlastOnce Then
                cboBlastSpeed.Visible = True
                lblBlastSpeed.Visible = True
            Else
                cboBlastSpeed.Visible = False
                lblBlastSpeed.Visible = False
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtUserName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUserName.TextChanged
        ' The trimmed name is stored in shared state, so btnLogin_Click checks CLVar.WebUserName
        ' rather than the text box.
        CLVar.WebUserName = txtUserName.Text.Trim
    End Sub
    
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Dispose()
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        If MessageBox.Show("Are you sure you want to refresh the form", "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
        ' ClearControls empties the form, so the remembered user name and the sender name are
        ' restored afterwards, and the sender name is locked again when FixIt is set.
        CLVar.GenTool.ClearControls(Me)
        If CLVar.RememberPassword Then txtUserName.Text = CLVar.WebUserName
        txtName.Text = CLVar.SendersName
        If CLVar.FixIt Then txtName.ReadOnly = True
    End Sub

    Private Sub Send_SMS_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ReportLocation = "single"
        ' The balance is fetched automatically on show only when the cached QtyLeft is zero or
        ' negative; the handler is called directly with Nothing arguments.
        If CLVar.QtyLeft <= 0 Then btnLogin_Click(Nothing, Nothing) Else Exit Sub
    End Sub

    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        Try
            ' Both values are read from CLVar, not from the form, so a name typed here counts only
            ' through txtUserName_TextChanged.
            If CLVar.WebPassword = "" Or CLVar.WebUserName = "" Then
                MessageBox.Show("You have not entered your authentication data", "Error", MessageBoxButtons.OK)
                Exit Sub
            End If
            MyBase.Text = "Connecting to the server please wait"
            ' chkLive chooses between getSMSBalanceExtra and getSMSBalance; both receive this form
            ' and the button.
            If chkLive.Checked Then
                CLVar.GenTool.getSMSBalanceExtra(Me, btnLogin)
            Else
                CLVar.GenTool.getSMSBalance(Me, btnLogin)
            End If
        Catch ex As Exception
            ' On failure the title is reset to the cached balance, replacing the "Connecting" text
            ' set above.
            CLVar.GrabError(ex.Message, "btnLogin_Click:::" & MyBase.Text)
            MyBase.Text = "Account details: Account Balance:: " & Format(CLVar.QtyLeft, "0,0")
            MessageBox.Show("Error occured while fetching your balance... please try again", "Failed", MessageBoxButtons.OK)
        End Try
    End Sub

    

#Region "Draft_SMS"
    Private Sub btnDraft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDraft.Click
        Try
            With CLVar.GenTool
                ' Saving stops quietly when AuthenticateMessage rejects the numbers, text, sender
                ' name or options.
                If Not .AuthenticateMessage(txtmobile, txtmsg, txtName, cboBlastSpeed, chkValidate, chkFormatWithZip) Then Exit Sub
                If MessageBox.Show("Are you sure you want to save record", "Choose either Yes or No", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then Exit Sub
                ' Identifier and DraftLoc are each made by joining four generated codes, two
                ' random and two unique, and are both passed to GoSaveDraftMsg.
                Dim Identifier As String = CLVar.GenTool.GenerateRNDCode(True, True) + CLVar.GenTool.GenerateUniqueCode + CLVar.GenTool.GenerateRNDCode(True, True) + CLVar.GenTool.GenerateUniqueCode
                Dim DraftLoc As String = CLVar.GenTool.GenerateRNDCode(True, True) + CLVar.GenTool.GenerateUniqueCode + CLVar.GenTool.GenerateRNDCode(True, True) + CLVar.GenTool.GenerateUniqueCode
                ' The status is "Draft" and the form stays filled after a save; the type is "Text"
                ' when chkmsgOption is checked and "Flash" otherwise.
                If CLVar.GenTool.GoSaveDraftMsg(txtmsg.Text, txtmobile.Text, txtName.Text, "Draft", Identifier, "", IIf(chkmsgOption.Checked, "Text", "Flash"), DraftLoc, ReportLocation) Then
                    CLVar.GenTool.CreateAuditHistory("Saved Draft SMS Message")
                    MessageBox.Show("Record saved successfully", "Success", MessageBoxButtons.OK)
                Else
                    MessageBox.Show("Error occured... please try again", "Failed", MessageBoxButtons.OK)
                End If
            End With
        Catch ex As Exception
            CLVar.GrabError(ex.Message, "btnDraft_Click:::" & MyBase.Text)
            MessageBox.Show("Error occured... please try again", "Failed", MessageBoxButtons.OK)
        End Try
    End Sub
    Private Sub btnWaitingApproval_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWaitingApproval.Click
        Try
            With CLVar.GenTool
                If Not .AuthenticateMessage(txtmobile, txtmsg, txtName, cboBlastSpeed, chkValidate, chkFormatWithZip) Then Exit Sub
                If MessageBox.Show("Are you sure you want to save record", "Choose either Yes or No", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then Exit Sub
                Dim Identifier As String = CLVar.GenTool.GenerateRNDCode(True, True) + CLVar.GenTool.GenerateUniqueCode + CLVar.GenTool.GenerateRNDCode(True, True) + CLVar.GenTool.GenerateUniqueCode
                ' Same save as btnDraft_Click but with the status "Waiting Approval", and the form
                ' is cleared after a successful save.
                Dim DraftLoc As String = CLVar.GenTool.GenerateUniqueCode + CLVar.GenTool.GenerateRNDCode(True, True) + CLVar.GenTool.GenerateRNDCode(True, True) + CLVar.GenTool.GenerateUniqueCode
                If CLVar.GenTool.GoSaveDraftMsg(txtmsg.Text, txtmobile.Text, txtName.Text, "Waiting Approval", Identifier, "", IIf(chkmsgOption.Checked, "Text", "Flash"), DraftLoc, ReportLocation) Then
                    CLVar.GenTool.CreateAuditHistory("Saved Draft Waiting SMS Message")
                    MessageBox.Show("Record saved successfully", "Success", MessageBoxButtons.OK)
                    CLVar.GenTool.ClearControls(Me)
                Else
                    MessageBox.Show("Error occured... please try again", "Failed", MessageBoxButtons.OK)
                End If
                End With
        Catch ex As Exception
            CLVar.GrabError(ex.Message, MyBase.Text)
            MessageBox.Show("Error occured... please try again", "Failed", MessageBoxButtons.OK)
        End Try
    End Sub
#End Region

    
    Private Sub Send_SMS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtUserName.Text = CLVar.WebUserName
        txtName.Text = CLVar.SendersName
        If CLVar.FixIt Then txtName.ReadOnly = True
        ' The speed combo is filled first, and then CLVar.BlastOnce is shown as its starting
        ' value.
        Me.cboBlastSpeed.Refresh_SQL(False, "")
        Me.cboBlastSpeed.Text = CLVar.BlastOnce.ToString
        ' Enterprise enables scheduling only, Premium enables scheduling and modem sending, and
        ' any other version enables neither.
        If CLVar.ToolVersionType = CLVar.GeneralToolVersionType.EnterpriseVersion Then
            Me.btnSchedule.Enabled = True
            btnSendViaModem.Enabled = False
        ElseIf CLVar.ToolVersionType = CLVar.GeneralToolVersionType.PremiumVersion Then
            btnSendViaModem.Enabled = True
            btnSchedule.Enabled = True
        Else
            btnSchedule.Enabled = False
            btnSendViaModem.Enabled = False
        End If

    End Sub


#Region "Import_From_Address_Book"
    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
        Try
            ' The address book form gets this form as its destination and the SingleSMS type, so
            ' imported numbers come back here.
            Dim ImportFromAddressBook As New AddressBookIMport
            ImportFromAddressBook.DestinationForm = Me
            ImportFromAddressBook.SendToType = CLVar.SendTypeForm.SingleSMS
            ImportFromAddressBook.Show()
        Catch ex As Exception
            CLVar.GrabError(ex.Message, "btnImport_Click:::" & MyBase.Text)
            MessageBox.Show("Error occured... please try again", "Failed", MessageBoxButtons.OK)
        End Try
    End Sub
#End Region

#Region "Schedule_SMS"
    Private Sub btnSchedule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSchedule.Click
        If MessageBox.Show("Are you sure you want to schedule the message", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
        Dim frmScheduleMessage As New Schedule_Message
        frmScheduleMessage.cboPortname.Text = ""
        ' Each TextBox or ComboBox in GroupBox1 copies its text to the first control with the same
        ' name in the target's GroupBox1; controls with no match are skipped.
        For Each ctl As Control In GroupBox1.Controls
            If TypeOf ctl Is TextBox OrElse TypeOf ctl Is ComboBox Then
                For Each ctl2 As Control In frmScheduleMessage.GroupBox1.Controls
                    If ctl2.Name = ctl.Name Then ctl2.Text = ctl.Text : Exit For
                Next
            End If
        Next
        ' The new form opens as an MDI child of frmGlobalSMSCenter; the sender name is set after
        ' Show, and then this form is disposed.
        frmScheduleMessage.MdiParent = MoreVariables.frmGlobalSMSCenter
        frmScheduleMessage.Show()
        frmScheduleMessage.txtName.Text = txtName.Text
        Dispose()
    End Sub
#End Region

#Region "Send_SMS_Now"
    Private Sub btnSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMS.Click
        Try
            With CLVar.GenTool
                If Not .AuthenticateMessage(txtmobile, txtmsg, txtName, cboBlastSpeed, chkValidate, chkFormatWithZip) Then Exit Sub
                ' Cost is priced again from the current texts at send time, using the same
                ' recipients-times-credits rule as the change handlers.
                CLVar.TotalCr = CLVar.GenTool.getWholeWord(txtmsg.Text)
                Dim result() As String = txtmobile.Text.Split(",")
                CLVar.Qty2Send = result.Length * IIf(CLVar.TotalCr = 0, 1, CLVar.TotalCr)
                ' Going below the cached balance only warns; the user can still choose to
                ' continue.
                If CLVar.QtyLeft - CLVar.Qty2Send < 0 Then
                    If MessageBox.Show("Insufficient credit, please click Balance button to fetch your credit or recharge." & _
                                       "Do you still want to continue", "Choose either Yes or No", MessageBoxButtons.YesNo, _
                                       MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
                End If
                If MessageBox.Show("Are you really sure you want to Blast Message(s) to " & CLVar.Qty2Send.ToString & " mobile numbers", "Choose either Yes or No", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then Exit Sub
                ' When the quantity is limited, the send is refused if it would take the user's
                ' quota below zero; otherwise the quota is reduced by this send.
                If Not CLVar.AllowedMaxSmsQuantity Then
                    ' E.g. MaxSMS 10 and Qty2Send 12 gives -2 and the send is refused, while
                    ' Qty2Send 6 leaves MaxSMS at 4 before the blast starts.
                    If CLVar.MaxSMS - CLVar.Qty2Send < 0 Then
                        MessageBox.Show("You have exceeded the Privilege given to you.", "SMS exhausted", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                    CLVar.MaxSMS -= CLVar.Qty2Send
                End If
                ' Without SystemConfigRight, the user's QtySent row in applicationusers is lowered
                ' by Qty2Send directly in the database.
                If Not CLVar.SystemConfigRight Then CLVar.GenTool.ExecuteSQL("Update applicationusers set QtySent=QtySent-" & CLVar.Qty2Send.ToString & " where sysID=" & CLVar.UserID.ToString)
                ' BuildPendingBlast returns a location string that StartSMSBlast uses; the form is
                ' disposed right after the blast is started.
                Dim GetBlastingLoc As String = CLVar.GenTool.BuildPendingBlast(txtmobile.Text, txtmsg.Text, txtName.Text, CLVar.BlastOnce, IIf(chkmsgOption.Checked, "Text", "Flash"), "", ReportLocation)
                CLVar.GenTool.StartSMSBlast(GetBlastingLoc, True)
                Dispose()
            End With
        Catch ex As Exception
            MsgBox("Error occured please try again", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
            CLVar.GrabError(ex.Message, MyBase.Text)
        End Try
    End Sub
    Private Sub SMSBlastTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SMSBlastTimer.Tick
        ' Runs once per completion: it clears the flag and stops its own timer before clearing the
        ' inputs.
        If HasSMSCompleted Then
            HasSMSCompleted = False
            SMSBlastTimer.Enabled = False
            txtmobile.Clear()
            ' The message box is cleared, given one character and cleared again, so
            ' txtmsg_TextChanged runs once with non-empty text before the box ends empty.
            txtmsg.Clear() : txtmsg.Text = "9" : txtmsg.Clear()
        End If
    End Sub
#End Region

    Private Sub btnSendViaModem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendViaModem.Click
        ' Follows the same copy-by-name, MDI-child and dispose steps as btnSchedule_Click, but
        ' targets the modem form.
        If MessageBox.Show("Are you sure you want to send the message via modem", "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
        Dim mySendViaModem As New SMSViaModem
        For Each ctl As Control In GroupBox1.Controls
            If TypeOf ctl Is TextBox OrElse TypeOf ctl Is ComboBox Then
                For Each ctl2 As Control In mySendViaModem.GroupBox1.Controls
                    If ctl2.Name = ctl.Name Then ctl2.Text = ctl.Text : Exit For
                Next
            End If
        Next
        mySendViaModem.MdiParent = MoreVariables.frmGlobalSMSCenter
        mySendViaModem.Show()
        Dispose()
    End Sub
End Class
