''' <summary>
''' Collects a message body, a comma-separated list of mobile numbers and a modem port, then saves
''' the message through GenTool either as a draft or as a pending send tagged with the location
''' "modem". Numbers can be typed (only some keys are accepted), returned by the address-book or
''' system-contact import forms that receive this form as their destination, or loaded from a
''' text-file dialog. The list can also be cut down to its first or last N entries. Two text-change
''' handlers keep RecipientCount, TotalCr and Qty2Send current; the send path recomputes Qty2Send,
''' checks it against the user's MaxSMS quota and deducts it after a successful save. The schedule
''' and alternate-send buttons copy the group box's text fields onto a new MDI child form and then
''' dispose this one.
''' </summary>
Public Class SMSViaModem
    ''' <summary>
    ''' Passed as the last argument of both GoSaveDraftMsg calls here, so drafts and pending sends
    ''' are both saved with the location "modem".
    ''' </summary>
    Dim ReportLocation As String = "modem"
    ''' <summary>
    ''' Receives the full number list just before What2DoWithNos overwrites txtmobile with the
    ''' trimmed one.
    ''' </summary>
    Dim AllMobileNos As String = ""
    ''' <summary>
    ''' Count of comma-separated entries in txtmobile, kept by txtmobile_TextChanged and read by
    ''' txtmsg_TextChanged to price the message; it starts at 0, which that handler treats as 1.
    ''' </summary>
    Dim RecipientCount As Long = 0

    ''' <summary>
    ''' Saves the message as a draft after three required-field checks, a confirmation and optional
    ''' number validation. Any exception is logged through GrabError and shown only as a generic
    ''' failure.
    ''' </summary>
    Private Sub btnDraft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDraft.Click
        Try
            If txtmsg.Text = "" Then
                MessageBox.Show("You have not entered Message body", "No message", MessageBoxButtons.OK)
                txtmsg.Focus()
                Exit Sub
            End If

            If txtmobile.Text = "" Then
                MessageBox.Show("You have not entered your mobile numbers", "No mobile numbers", MessageBoxButtons.OK)
                txtmobile.Focus()
                Exit Sub
            End If

            If txtSimNumber.Text = "" Then
                MessageBox.Show("You have not selected portname", "No select route", MessageBoxButtons.OK)
                cboPortname.Focus()
                Exit Sub
            End If
            ' Removes one leading comma, so ",a,b" becomes "a,b" before validation and saving.
            If Strings.Left(txtmobile.Text.Trim, 1) = "," Then
                txtmobile.Text = Mid(txtmobile.Text, 2, Len(txtmobile.Text) - 1)
            End If
            If MessageBox.Show("Are you sure you want to save record", "Choose either Yes or No", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

            If chkValidate.Checked = True Then
                ' The ValidateMobile result is split on "**||**": element 0 is used as the
                ' accepted numbers and element 1 as the comma-separated rejected ones.
                Dim HoldmobileVal As String = GenTool.ValidateMobile(txtmobile.Text)
                Dim SplitHoldMobile() As String = Split(HoldmobileVal, "**||**")

                If Strings.Left(SplitHoldMobile(1).Trim, 1) = "," Then
                    SplitHoldMobile(1) = Mid(SplitHoldMobile(1), 2, Len(SplitHoldMobile(1)) - 1)
                End If

                ' An empty rejected list still splits into one empty element, which the second
                ' test filters out, so the prompt appears only when something was rejected.
                Dim GetHoldNos() As String = SplitHoldMobile(1).Split(",")
                If GetHoldNos.Length > 0 And GetHoldNos(0).Trim <> "" Then
                    Dim sMsg As String = "You have " & GetHoldNos.Length & " incorrect mobile number(s)" & vbCrLf & _
                    "They are" & vbCrLf & SplitHoldMobile(1).ToString & vbCrLf & _
                    "Choose Yes to continue with your message,No to use correct ones only, Cancel to stop"

                    ' The answer is compared with DialogResult values: 2 is Cancel, which aborts
                    ' the save, and 7 is No, which keeps only the accepted numbers. Yes (6)
                    ' continues with the original list.
                    Dim msgstyle As MessageBoxButtons = (MessageBox.Show(sMsg, "Choose either Yes,No Or Cancel", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question))
                    If msgstyle = 2 Then
                        Exit Sub
                    ElseIf msgstyle = 7 Then
                        txtmobile.Text = SplitHoldMobile(0).ToString
                    End If
                End If
            End If

            Dim GenCode, Unique As String
            ' GenCode and Unique are each built from four GenTool codes joined in different
            ' orders, and both are stored with the record.
            GenCode = GenTool.GenerateRNDCode(True, True) & GenTool.GenerateUniqueCode & GenTool.GenerateRNDCode(True, True) & GenTool.GenerateUniqueCode
            Unique = GenTool.GenerateUniqueCode & GenTool.GenerateRNDCode(True, True) & GenTool.GenerateRNDCode(True, True) & GenTool.GenerateUniqueCode
            ' The status is "Draft" and an empty string goes where the send path passes "Text". On
            ' success the action is audited and every control is cleared.
            If GenTool.GoSaveDraftMsg(txtmsg.Text, txtmobile.Text, txtSimNumber.Text, "Draft", GenCode, cboPortname.Text, "", Unique, ReportLocation) = True Then
                GenTool.CreateAuditHistory("Saved Draft SMS Message")
                MessageBox.Show("Record saved Successfully", "Success", MessageBoxButtons.OK)
                GenTool.ClearControls(Me)
                Exit Sub
            Else
                MessageBox.Show("Error Occured... Please Try Again", "Failed", MessageBoxButtons.OK)
                Exit Sub
            End If
        Catch ex As Exception
            GrabError(ex.Message, "btnDraft_Click::: " & Me.Text)
            MessageBox.Show("Error Occured... Please Try Again", "Failed", MessageBoxButtons.OK)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the address-book import without blocking, passing this form and the modem send type so
    ''' that chosen contacts can be returned here.
    ''' </summary>
    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
        Try
            Dim AddressBook As New AddressBookIMport
            AddressBook.DestinationForm = Me
            AddressBook.SendToType = CLVar.SendTypeForm.useModem
            AddressBook.Show()
        Catch ex As Exception
            GrabError(ex.Message, "btnImport_Click::: " & Me.Text)
            MessageBox.Show("Error Occured... Please Try Again", "Failed", MessageBoxButtons.OK)
        End Try

    End Sub

    ''' <summary>
    ''' Moves the current entries to a new Schedule_Message child form. Its port combo is loaded
    ''' first; then each TextBox or ComboBox in GroupBox1 copies its Text to the same-named control
    ''' in the target's GroupBox1. This form is disposed only at the end, so the copy reads live
    ''' values.
    ''' </summary>
    Private Sub btnSchedule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSchedule.Click
        If MessageBox.Show("Are you sure you want to schedule the message", "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        Dim ShowMdiForm As New Schedule_Message
        ShowMdiForm.cboPortname.Refresh_SQL(False, "")
        ShowMdiForm.cboPortname.Visible = True
        For Each ctl As Control In GroupBox1.Controls
            If TypeOf (ctl) Is TextBox Or TypeOf (ctl) Is ComboBox Then
                For Each Targetctl As Control In ShowMdiForm.GroupBox1.Controls
                    If Targetctl.Name = ctl.Name Then Targetctl.Text = ctl.Text : Exit For
                Next
            End If
        Next
        ShowMdiForm.MdiParent = frmGlobalSMSCenter
        ShowMdiForm.Show()
        ShowMdiForm.Show()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Sends by saving the message with status "pending". GenTool.AuthenticateMessage runs its own
    ''' checks on the number and message controls before the port check here.
    ''' </summary>
    Private Sub btnSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMS.Click
        Try

            Dim ControlData() As Object

            If GenTool.AuthenticateMessage(txtmobile, txtmsg, txtSimNumber, Nothing, chkValidate, chkFormatWithZip) = False Then
                Exit Sub
            End If
            If txtSimNumber.Text = "" Then
                MessageBox.Show("You have not selected portname", "No select route", MessageBoxButtons.OK)
                cboPortname.Focus()
                Exit Sub
            End If
            ' Qty2Send counts messages, not recipients: three numbers with a getWholeWord result
            ' of 2 give 6, and a result of 0 counts as 1. The confirmation prompt shows this
            ' value.
            TotalCr = GenTool.getWholeWord(txtmsg.Text)
            ControlData = txtmobile.Text.Split(",")
            Qty2Send = ControlData.Length * IIf(TotalCr = 0, 1, TotalCr)
            If MessageBox.Show("Are you really sure you want to SEND Message(s) to " & Qty2Send.ToString & " mobile numbers", "Choose either Yes or No", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            ' Users with AllowedMaxSmsQuantity skip this check. For others, the batch is checked
            ' against MaxSMS, and a negative remainder stops the send. For example, MaxSMS 5 and
            ' Qty2Send 6 gives -1.
            If Not AllowedMaxSmsQuantity Then
                If MaxSMS - Qty2Send < 0 Then
                    MessageBox.Show("You have exceeded the Privilege given to you.", "SMS exhausted", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            End If

            Dim GenCode, Unique As String
            GenCode = GenTool.GenerateRNDCode(True, True) & GenTool.GenerateUniqueCode & GenTool.GenerateRNDCode(True, True) & GenTool.GenerateUniqueCode
            Unique = GenTool.GenerateUniqueCode & GenTool.GenerateRNDCode(True, True) & GenTool.GenerateRNDCode(True, True) & GenTool.GenerateUniqueCode


            ' The quota is deducted only after the save returns True. The in-memory MaxSMS and,
            ' unless SystemConfigRight is set, the user's QtySent column both drop by Qty2Send, so
            ' a failed save costs nothing.
            If GenTool.GoSaveDraftMsg(txtmsg.Text, txtmobile.Text, txtSimNumber.Text, "pending", GenCode, cboPortname.Text, "Text", Unique, ReportLocation) = True Then
                If Not AllowedMaxSmsQuantity Then MaxSMS = MaxSMS - Qty2Send
                GenTool.CreateAuditHistory("Sent Bulk SMS Sent Via Modem On Port " & cboPortname.Text)
                If Not SystemConfigRight Then GenTool.ExecuteSQL("Update applicationusers set QtySent=QtySent-" & Qty2Send.ToString & " where sysID=" & UserID.ToString)
                MessageBox.Show("Submission to the server successful On Port " & cboPortname.Text, "Success")
                GenTool.ClearControls(Me)
            Else
                MessageBox.Show("Submission to the server was not successful On Port " & cboPortname.Text, "Fail")
            End If
        Catch ex As Exception
            GrabError(ex.Message, Me.Text)
            MsgBox("Error occured please try again", MsgBoxStyle.Critical, "Error")
        End Try

    End Sub

    ''' <summary>
    ''' Trims the number list using whichever of chkFirst or chkLast is checked, with chkFirst
    ''' winning if both are; with neither checked a notice is shown.
    ''' </summary>
    Private Sub btnExtract_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExtract.Click
        If chkFirst.Checked Then
            What2DoWithNos(txtFirst, True)
        ElseIf chkLast.Checked Then
            What2DoWithNos(txtLast, False)
        Else
            MessageBox.Show("This button is not useful for the option selected", "Not Use")
        End If
    End Sub

    ''' <summary>
    ''' Keeps only the first (Tvalue True) or last (False) N numbers of txtmobile, with N read by
    ''' Val from the given box. A zero or non-numeric N, an empty list, or an N larger than the
    ''' entry count stops with a message.
    ''' </summary>
    Private Sub What2DoWithNos(ByVal nos As TextBox, ByVal Tvalue As Boolean)
        Try
            If Val(nos.Text) = 0.0 Then
                MessageBox.Show("You have not entered quantity of mobile number you want to extract from the list", "Enter Number")
                nos.Focus()
                Exit Sub
            End If
            If Trim(txtmobile.Text) = "" Then
                MessageBox.Show("You have not entered quantity of mobile number", "Enter Number")
                txtmobile.Focus()
                Exit Sub
            End If
            Dim NosArr() As String = txtmobile.Text.Split(",")
            If Val(nos.Text) > NosArr.Length Then
                MessageBox.Show("Quantity you entered is more than mobile numbers you have", "You can't continue")
                nos.Clear()
                nos.Focus()
                Exit Sub
            End If
            If MessageBox.Show("Are you sure you want to continue", "Choose either Yes or No", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

            Dim NewStr As String = ""
            Dim I, J As Long
            AllMobileNos = txtmobile.Text
            If Tvalue Then
                ' The bound is N-1 because the array is zero-based: "a,b,c" with N 2 reads indexes
                ' 0 and 1 and gives "a,b".
                For I = 0 To Val(nos.Text) - 1
                    If NewStr = "" Then
                        NewStr &= NosArr(I)
                    Else
                        NewStr &= "," & NosArr(I)
                    End If
                    Application.DoEvents()
                Next
            Else
                J = 0
                For I = NosArr.Length - 1 To 0 Step -1
                    If J = Val(nos.Text) Then Exit For
                    If NewStr = "" Then
                        NewStr &= NosArr(I)
                    Else
                        NewStr &= "," & NosArr(I)
                    End If
                    Application.DoEvents()
                    J += 1
                Next
            End If
            txtmobile.Text = NewStr
            MessageBox.Show("Extracted successfuly", "Success")
        Catch ex As Exception
            GrabError(ex.Message, "What2DoWithNos:::" & Me.Text)
            MessageBox.Show("Error Occured,Please Try Again", "Error!")
        End Try
    End Sub

    ''' <summary>
    ''' The import dialog is modal, so GenMobile is read only after it closes; an empty result
    ''' leaves the current numbers untouched.
    ''' </summary>
    Private Sub btnLoadText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadText.Click
        Dim loadData As New import_text_file
        loadData.ShowDialog()
        If loadData.GenMobile <> "" Then txtmobile.Text = loadData.GenMobile
    End Sub

    Private Sub btnImport4rmSystem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport4rmSystem.Click
        Try
            Dim AddressBook As New ImportSystemContacts
            AddressBook.DestinationForm = Me
            AddressBook.SendToType = CLVar.SendTypeForm.useModem
            AddressBook.Show()
        Catch ex As Exception
            GrabError(ex.Message, "btnImport4rmSystem_Click::: " & Me.Text)
            MessageBox.Show("Error Occured... Please Try Again", "Failed", MessageBoxButtons.OK)
        End Try
    End Sub

    ''' <summary>
    ''' Updates the counter label and Qty2Send as the message is typed; for example, five characters
    ''' with a getWholeWord result of 1 show "5 Xters (1)". Empty text returns early, so the label
    ''' keeps its last value.
    ''' </summary>
    Private Sub txtmsg_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmsg.TextChanged
        Try
            If txtmsg.Text = "" Then Exit Sub
            TotalCr = GenTool.getWholeWord(txtmsg.Text)
            ' A RecipientCount of 0 is written back as 1, so a message typed before any numbers
            ' are entered is priced for one recipient.
            RecipientCount = IIf(RecipientCount = 0, 1, RecipientCount)
            Qty2Send = RecipientCount * IIf(TotalCr = 0, 1, TotalCr)

            If Len(txtmsg.Text) = 1 Then
                lblCounter.Text = Len(txtmsg.Text) & " Xter (" & TotalCr.ToString & ")"
            Else
                lblCounter.Text = Len(txtmsg.Text) & " Xters (" & TotalCr.ToString & ")"
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Accepts only digits, "+", "," and backspace (code 8); any other key is discarded by setting
    ''' Handled.
    ''' </summary>
    Private Sub txtmobile_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtmobile.KeyPress
        Dim LookFor As String = "+" & "1234567890" & ","
        If InStr(LookFor, e.KeyChar) = 0 Then
            If Asc(e.KeyChar) <> 8 Then
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        If MessageBox.Show("Are you sure you want to refresh the form", "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        GenTool.ClearControls(Me)
    End Sub

    ''' <summary>
    ''' Copies the fields the same way as scheduling, but to a new Send_SMS child form and without
    ''' loading a port combo first; this form is then disposed.
    ''' </summary>
    Private Sub btnSendViaModem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendViaModem.Click
        If MessageBox.Show("Are you sure you want to send the message via internet", "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        Dim ShowMdiForm As New Send_SMS
        For Each ctl As Control In GroupBox1.Controls
            If TypeOf (ctl) Is TextBox Or TypeOf (ctl) Is ComboBox Then
                For Each Targetctl As Control In ShowMdiForm.GroupBox1.Controls
                    If Targetctl.Name = ctl.Name Then Targetctl.Text = ctl.Text : Exit For
                Next
            End If
        Next
        ShowMdiForm.MdiParent = frmGlobalSMSCenter
        ShowMdiForm.Show()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Recomputes RecipientCount and Qty2Send from the number of comma-separated entries: "a,b"
    ''' with a getWholeWord result of 3 gives 2 recipients and 6 messages.
    ''' </summary>
    Private Sub txtmobile_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmobile.TextChanged
        TotalCr = GenTool.getWholeWord(txtmsg.Text)
        Dim ControlData() As Object = txtmobile.Text.Split(",")
        RecipientCount = ControlData.Length
        Qty2Send = ControlData.Length * IIf(TotalCr = 0, 1, TotalCr)
        ' Empty text still splits into one element, so the count is set to 0.
        If txtmobile.Text = "" Then
            Qty2Send = 0
        End If
    End Sub

    ''' <summary>
    ''' Loads the port choices through Refresh_SQL once the form is displayed; the schedule path
    ''' makes the same call on its own combo.
    ''' </summary>
    Private Sub SMSViaModem_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        cboPortname.Refresh_SQL(False, "")
    End Sub
End Class
