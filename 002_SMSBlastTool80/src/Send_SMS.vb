''' <summary>
''' A form that composes one message for many numbers, prices it against the account balance, and
''' then sends it, saves it as a draft or for approval, or passes its fields to a scheduling or
''' modem form. Each edit of the message or number box recomputes Qty2Send (recipients times
''' TotalCr, at least 1) and shows the balance before and after in the title. Numbers come from
''' typing, from the address book on load when Fetch_All_AddressBook is set first, from a text file
''' dialog, or from import forms that get this form as their destination. The send handler
''' recomputes the cost itself, checks the balance and the per-user cap, builds a pending blast and
''' disposes the form. QtyLeft, MaxSMS, BlastOnce and WebUserName are shared values defined outside
''' this class.
''' </summary>
Public Class Send_SMS
    Inherits BaseForm
    ''' <summary>
    ''' Passed to GoSaveDraftMsg and BuildPendingBlast, so every draft, approval record and blast
    ''' made here carries the same "bulk" location value.
    ''' </summary>
    Private ReportLocation As String = "bulk"
    Dim HasSMSCompleted As Boolean
    ''' <summary>
    ''' Read only in Send_SMS_Load, so it must be set before the form loads; when True the number
    ''' box is filled from every row of the addressbook table.
    ''' </summary>
    Public Property Fetch_All_AddressBook As Boolean

    ''' <summary>
    ''' Recomputes the cost on each keystroke. For example, 3 recipients and getWholeWord returning
    ''' 2 give Qty2Send 6, and with QtyLeft 100 the title shows "you have 94". An empty message
    ''' returns early, leaving the title at its last value. Errors are swallowed so typing is never
    ''' interrupted.
    ''' </summary>
    Private Sub txtmsg_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmsg.TextChanged
        Try
            If txtmsg.Text = "" Then Return
            TotalCr = GenTool.getWholeWord(txtmsg.Text)
            ' Before any numbers are typed RecipientCount is 0, so it counts as one recipient and the
            ' title still shows the cost of one message.
            RecipientCount = IIf(RecipientCount = 0, 1, RecipientCount)
            Qty2Send = RecipientCount * IIf(TotalCr = 0, 1, TotalCr)

            Text = "Account details: After sending: " & Qty2Send.ToString & " sms :: you have " & _
                Format((QtyLeft - Qty2Send), "0,0") & " : Account Balance:: " & Format(QtyLeft, "0,0")

            ' Shows the character count with TotalCr in brackets, such as "5 Xters (1)" when
            ' getWholeWord gives 1, using the singular form only for a single character.
            If Len(txtmsg.Text) = 1 Then
                lblCounter.Text = Len(txtmsg.Text) & " Xter (" & TotalCr.ToString & ")"
            Else
                lblCounter.Text = Len(txtmsg.Text) & " Xters (" & TotalCr.ToString & ")"
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A keystroke filter for the number box: only digits, commas and backspace (code 8) are let
    ''' through.
    ''' </summary>
    Private Sub txtmobile_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtmobile.KeyPress
        Dim acceptedStr As String = "1234567890,"
        ' InStr returns 0 when the typed character is not in the accepted set; setting Handled
        ' drops that character.
        If InStr(acceptedStr, e.KeyChar) = 0 And Asc(e.KeyChar) <> 8 Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The recipient count is the number of comma-separated pieces, empty ones included, so
    ''' "080,081," counts as 3 recipients, and Qty2Send is that count times TotalCr.
    ''' </summary>
    Private Sub txtmobile_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmobile.TextChanged
        Try
            TotalCr = GenTool.getWholeWord(txtmsg.Text)
            Dim userArray() As String = txtmobile.Text.Split(",")

            RecipientCount = userArray.Length

            Qty2Send = userArray.Length * IIf(TotalCr = 0, 1, TotalCr)
            ' Splitting an empty string still gives one element, so the count is set to zero
            ' when no numbers are entered.
            If txtmobile.Text = "" Then Qty2Send = 0

            Text = "Account details: After sending: " & Qty2Send.ToString & " sms :: you have " & _
                Format((QtyLeft - Qty2Send), "0,0") & " : Account Balance:: " & Format(QtyLeft, "0,0")

            ' The speed choice only matters once recipients exceed BlastOnce; with BlastOnce 50,
            ' typing a 51st number reveals the combo and its label.
            If RecipientCount > BlastOnce Then
                cboBlastSpeed.Visible = True
                lblBlastSpeed.Visible = True
            Else
                cboBlastSpeed.Visible = False
                lblBlastSpeed.Visible = False
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' After confirmation every control is cleared, then the user name is refilled only when
    ''' RememberPassword is set, and the sender name is refilled and locked again when FixIt is set.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        If MessageBox.Show("Are you sure you want to refresh the form", "Choose either Yes or No", _
        MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Return
        End If
        GenTool.ClearControls(Me)

        If RememberPassword Then txtUserName.Text = WebUserName
        txtName.Text = SendersName
        If FixIt Then txtName.ReadOnly = True
    End Sub


    ''' <summary>
    ''' Enter in the password box runs the same path as the login button.
    ''' </summary>
    Private Sub txtPassword_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then Me.btnLogin_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Keeps WebUserName matched to the trimmed box, since btnLogin_Click checks WebUserName and
    ''' not the box.
    ''' </summary>
    Private Sub txtUserName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUserName.TextChanged
        WebUserName = txtUserName.Text.Trim
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' On first display the balance fetch runs by itself only when QtyLeft is 0 or less, so a form
    ''' opened with a known balance makes no server call.
    ''' </summary>
    Private Sub Send_SMS_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Try
            If QtyLeft > 0 Then Return
            Me.btnLogin_Click(Nothing, Nothing)
        Catch ex As Exception
        End Try
    End Sub

    Private WithEvents timerSend As New System.Windows.Forms.Timer()
    ''' <summary>
    ''' Both WebPassword and WebUserName must be non-empty. The title change and disabled button are
    ''' painted by DoEvents before the server call; chkLive chooses between getSMSBalanceExtra and
    ''' getSMSBalance, each given this form and the button. On an exception the button is re-enabled
    ''' here and the title reports the failure.
    ''' </summary>
    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        Try
            If WebPassword = "" Or WebUserName = "" Then
                MessageBox.Show("You have not entered your authentication data", "Error", MessageBoxButtons.OK)
                Return
            End If

            Text = "Connecting to the server please wait"
            btnLogin.Enabled = False
            Application.DoEvents()
            If chkLive.Checked = True Then
                GenTool.getSMSBalanceExtra(Me, btnLogin)
            Else
                GenTool.getSMSBalance(Me, btnLogin)
            End If
        Catch ex As Exception
            GrabError(ex.Message, "btnLogin_Click::: " & Text)
            btnLogin.Enabled = True
            Text = "Could not connect to the server please try again"
            MessageBox.Show("Error occured... please try again", "Failed", MessageBoxButtons.OK)
        End Try
    End Sub
    Dim CheckFinised As Boolean
    Private resultBalance As String = ""

    ''' <summary>
    ''' Validates the inputs through AuthenticateMessage, asks for confirmation and saves the
    ''' message with status "Draft". chkmsgOption checked stores "Text", otherwise "Flash". The
    ''' fields stay filled afterwards, unlike the waiting-approval save.
    ''' </summary>
    Private Sub btnDraft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDraft.Click
        Try
            If GenTool.AuthenticateMessage(txtmobile, txtmsg, txtName, cboBlastSpeed, chkValidate, chkFormatWithZip) = False Then Return
            If MessageBox.Show("Are you sure you want to save record", "Choose either Yes or No", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then Return
            ' groupCode and randKey are built the same way, four generator calls joined together,
            ' but by separate calls.
            Dim groupCode As String = GenTool.GenerateRNDCode(True, True) & GenTool.GenerateUniqueCode() & GenTool.GenerateRNDCode(True, True) & GenTool.GenerateUniqueCode()
            Dim randKey As String = GenTool.GenerateRNDCode(True, True) & GenTool.GenerateUniqueCode() & GenTool.GenerateRNDCode(True, True) & GenTool.GenerateUniqueCode()
            If GenTool.GoSaveDraftMsg(txtmsg.Text, txtmobile.Text, txtName.Text, "Draft", groupCode, "", IIf(chkmsgOption.Checked, "Text", "Flash"), randKey, ReportLocation) Then
                GenTool.CreateAuditHistory("Saved Draft SMS Message")
                MessageBox.Show("Record saved successfully", "Success", MessageBoxButtons.OK)
            Else
                MessageBox.Show("Error occured... please try again", "Failed", MessageBoxButtons.OK)
            End If

        Catch ex As Exception
            GrabError(ex.Message, "btnDraft_Click::: " & Text)
            MessageBox.Show("Error occured... please try again", "Failed", MessageBoxButtons.OK)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the draft save, but with status "Waiting Approval", and the form is cleared
    ''' once the save succeeds.
    ''' </summary>
    Private Sub btnWaitingApproval_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWaitingApproval.Click
        Try
            If GenTool.AuthenticateMessage(txtmobile, txtmsg, txtName, cboBlastSpeed, chkValidate, chkFormatWithZip) = False Then Return
            If MessageBox.Show("Are you sure you want to save record", "Choose either Yes or No", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then Return
            Dim groupCode As String = GenTool.GenerateRNDCode(True, True) & GenTool.GenerateUniqueCode() & GenTool.GenerateRNDCode(True, True) & GenTool.GenerateUniqueCode()
            Dim randKey As String = GenTool.GenerateRNDCode(True, True) & GenTool.GenerateUniqueCode() & GenTool.GenerateRNDCode(True, True) & GenTool.GenerateUniqueCode()
            If GenTool.GoSaveDraftMsg(txtmsg.Text, txtmobile.Text, txtName.Text, "Waiting Approval", groupCode, "", IIf(chkmsgOption.Checked, "Text", "Flash"), randKey, ReportLocation) Then
                GenTool.CreateAuditHistory("Saved Draft Waiting SMS Message")
                MessageBox.Show("Record saved successfully", "Success", MessageBoxButtons.OK)
                GenTool.ClearControls(Me)
            Else
                MessageBox.Show("Error occured... please try again", "Failed", MessageBoxButtons.OK)
            End If

        Catch ex As Exception
            GrabError(ex.Message, "btnWaitingApproval_Click:::" & Text)
            MessageBox.Show("Error occured... please try again", "Failed", MessageBoxButtons.OK)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the user and sender name boxes, loads the speed combo and selects BlastOnce before any
    ''' address book work, so these are set even when Fetch_All_AddressBook is False.
    ''' </summary>
    Private Sub Send_SMS_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtUserName.Text = WebUserName
        txtName.Text = SendersName
        If FixIt Then txtName.ReadOnly = True
        cboBlastSpeed.Refresh_SQL(False, "")
        cboBlastSpeed.Text = BlastOnce.ToString
        If Fetch_All_AddressBook = False Then Return
        ' The progress form is shown modeless; the DoEvents calls let it paint and let its cancel
        ' control set CancelStartedProcess during the loop.
        Dim processForm As New SendSMSProcess()
        Try
            processForm.Show()
            processForm.Text = "Extracting addressbook,please while..."
            Application.DoEvents()
            Dim address_Data As Data.DataSet = GenTool.DataSetData("Select Mobile from addressbook")
            ' With no dataset or no rows the method returns, and Finally still disposes the
            ' progress form.
            If address_Data Is Nothing OrElse address_Data.Tables(0).Rows.Count < 1 Then Return
            Dim gotAll As String = ""
            ' Builds one comma list of all mobiles; a null mobile adds an empty piece, so rows
            ' "080", null, "081" give "080,,081" before the cleanup below.
            For i As Long = 0 To address_Data.Tables(0).Rows.Count - 1
                GenTool.Docountering(processForm.Bar1, processForm.lblCounter, address_Data.Tables(0).Rows.Count, i, "")
                If gotAll = "" Then
                    gotAll = IIf(address_Data.Tables(0).Rows(i).IsNull(0), "", address_Data.Tables(0).Rows(i).Item(0))
                Else
                    gotAll &= "," & IIf(address_Data.Tables(0).Rows(i).IsNull(0), "", address_Data.Tables(0).Rows(i).Item(0))
                End If
                ' Answering No resets the flag and carries on; Yes leaves the loop, and the
                ' numbers gathered so far are still written to the box.
                If processForm.CancelStartedProcess Then
                    If MessageBox.Show("Are you sure you want to CANCEL bulk sms blast", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                        processForm.CancelStartedProcess = False
                    Else
                        Exit For
                    End If
                End If
                Application.DoEvents()
            Next
            ' Empty entries left behind by null mobiles are dropped here.
            txtmobile.Text = String.Join(",", gotAll.Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries))
            address_Data.Dispose()
        Catch ex As Exception
            GrabError(ex.Message, "Send_SMS_Load::: " & Text)
            MessageBox.Show("Error occured while loading the addressbook... please try again", "Failed", MessageBoxButtons.OK)
        Finally
            processForm.Dispose()
        End Try

    End Sub


    ''' <summary>
    ''' The import form gets this form as DestinationForm and the BulkSMS type, and is shown
    ''' modeless so this form stays usable.
    ''' </summary>
    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
        Try
            Dim importForm As New AddressBookIMport
            importForm.DestinationForm = Me
            importForm.SendToType = CLVar.SendTypeForm.BulkSMS
            importForm.Show()

        Catch ex As Exception
            GrabError(ex.Message, "btnImport_Click::: " & Text)
            MessageBox.Show("Error occured... please try again", "Failed", MessageBoxButtons.OK)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the text of each TextBox and ComboBox in GroupBox1 to the control of the same name in
    ''' the schedule form's GroupBox1; names with no match are skipped. The port name is cleared
    ''' first and this form is disposed after handing over.
    ''' </summary>
    Private Sub btnSchedule_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSchedule.Click
        If MessageBox.Show("Are you sure you want to schedule this message", "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Return
        End If
        Dim schedule As New Schedule_Message
        schedule.cboPortname.Text = ""
        For Each c As Windows.Forms.Control In Me.GroupBox1.Controls
            If TypeOf c Is TextBox Or TypeOf c Is ComboBox Then
                For Each r As Windows.Forms.Control In schedule.GroupBox1.Controls
                    If r.Name = c.Name Then
                        r.Text = c.Text
                        Exit For
                    End If
                Next
            End If
        Next

        schedule.MdiParent = frmGlobalSMSCenter
        schedule.Show()
        ' Set after Show, so it replaces whatever the schedule form's own load put in its name
        ' box.
        schedule.txtName.Text = txtName.Text
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Serves both blast buttons; the pressed button's AccessibleName decides the second
    ''' StartSMSBlast argument, True when Val of it is nonzero (an empty name gives 0, so False).
    ''' </summary>
    Private Sub btnSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDirectSMSBlast.Click, btnAutoSMSBlast.Click
        Try
            Dim send As NorvinixButton = sender
            If GenTool.AuthenticateMessage(txtmobile, txtmsg, txtName, cboBlastSpeed, chkValidate, chkFormatWithZip) = False Then Return

            TotalCr = GenTool.getWholeWord(txtmsg.Text)
            Dim userArray() As String = txtmobile.Text.Split(",")
            ' Recomputed here so the checked cost does not depend on the last TextChanged run.
            Qty2Send = userArray.Length * IIf(TotalCr = 0, 1, TotalCr)
            ' Lack of credit is only a warning; the user may still go on.
            If QtyLeft - Qty2Send < 0 Then
                If MessageBox.Show("Insufficient credit, please click balance button to fetch your current balance or recharge." & _
                                            "do you still want to continue", "Choose either Yes or No", _
                                            MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Return
            End If

            If MessageBox.Show("Are you really sure you want to blast Message(s) to " & Qty2Send.ToString & _
            " mobile numbers", "Choose either Yes or No", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then Return

            If AllowedMaxSmsQuantity = False Then

                ' The per-user cap applies only when AllowedMaxSmsQuantity is False. A send that
                ' would make MaxSMS negative is stopped; otherwise MaxSMS is reduced by its count.
                If MaxSMS - Qty2Send < 0 Then
                    MessageBox.Show("You have exceeded the privilege given to you.", "SMS exhausted", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return
                End If
                ' For example, MaxSMS 10 and Qty2Send 4 leave 6; Qty2Send 12 would have returned
                ' above.
                MaxSMS = MaxSMS - Qty2Send
            End If
            ' Runs before the blast is built, so this update is already made if BuildPendingBlast
            ' or StartSMSBlast throws.
            If SystemConfigRight = False Then GenTool.ExecuteSQL("Update applicationusers set QtySent=QtySent-" & Qty2Send.ToString & " where sysID=" & UserID.ToString)

            ' The key returned here is what StartSMSBlast receives; the form is disposed once the
            ' blast is started.
            Dim Key4SMS As String = GenTool.BuildPendingBlast( _
                txtmobile.Text, txtmsg.Text, txtName.Text, BlastOnce, IIf(chkmsgOption.Checked, "Text", "Flash"), "", ReportLocation)
            GenTool.StartSMSBlast(Key4SMS, Val(send.AccessibleName) <> 0)
            Me.Dispose()
        Catch ex As Exception
            GrabError(ex.Message, Text)
            MsgBox("Error Occured Please Try Again", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Set only by btnExtract_Click, and only when the extraction returns a non-empty result.
    ''' </summary>
    Private AllMobileNos As String = ""
    ''' <summary>
    ''' chkFirst takes priority over chkLast: txtFirst is passed with True, txtLast with False. With
    ''' neither checked a message is shown and AllMobileNos keeps its value.
    ''' </summary>
    Private Sub btnExtract_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExtract.Click
        Dim result As String = ""
        If chkFirst.Checked Then
            result = GenTool.What2DoWithNos(txtFirst, True, txtmobile)
        ElseIf chkLast.Checked Then
            result = GenTool.What2DoWithNos(txtLast, False, txtmobile)
        Else
            MessageBox.Show("This button is not useful for the option selected", "Not Use")

        End If
        If result <> "" Then AllMobileNos = result
    End Sub

    ''' <summary>
    ''' The dialog is modal; the number box is replaced only when GenMobile is non-empty, so closing
    ''' it without numbers keeps the current list.
    ''' </summary>
    Private Sub btnLoadText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadText.Click
        Dim i As New import_text_file
        i.ShowDialog()
        If i.GenMobile <> "" Then txtmobile.Text = i.GenMobile
    End Sub

    ''' <summary>
    ''' Same hand-off as btnImport_Click, using the system contacts import form.
    ''' </summary>
    Private Sub btnImport4rmSystem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport4rmSystem.Click
        Try
            Dim importFromSystem As New ImportSystemContacts
            importFromSystem.DestinationForm = Me
            importFromSystem.SendToType = CLVar.SendTypeForm.BulkSMS
            importFromSystem.Show()

        Catch ex As Exception
            GrabError(ex.Message, "btnImport4rmSystem_Click::: " & Text)
            MessageBox.Show("Error occured... please try again", "Failed", MessageBoxButtons.OK)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the group box fields by name as btnSchedule_Click does, but clears no port and sets
    ''' no name after showing.
    ''' </summary>
    Private Sub btnSendViaModem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendViaModem.Click
        If MessageBox.Show("Are you sure you want to send the message via modem", "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Return
        End If
        Dim modemForm As New SMSViaModem
        For Each c As Windows.Forms.Control In Me.GroupBox1.Controls
            If TypeOf c Is TextBox Or TypeOf c Is ComboBox Then
                For Each r As Windows.Forms.Control In modemForm.GroupBox1.Controls
                    If r.Name = c.Name Then
                        r.Text = c.Text
                        Exit For
                    End If
                Next
            End If
        Next
        modemForm.MdiParent = frmGlobalSMSCenter
        modemForm.Show()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Starts at 0, is set from the number box split in txtmobile_TextChanged, and is raised to at
    ''' least 1 when the message changes.
    ''' </summary>
    Private RecipientCount As Long = 0

End Class
