''' <summary>
''' Gates use of the program until it is activated, keeping the shared flag CLVar.DontAskClose set
''' while it is not. On Shown it reads the first config row, decrypts the stored values, and if no
''' base code exists it generates one and saves it encrypted. It then shows either the activated
''' state or a request code derived from the computer name plus that base code. The user sends the
''' request code by SMS, email or clipboard, or fetches a reply from the web. ActivateNow checks the
''' entered code against the same computer-name-plus-base-code input, then saves it and marks the
''' status registered.
''' </summary>
Public Class XActivation
    ''' <summary>
    ''' Filled by Shown from config columns in query order: ActivationCode, BaseSMS, SMSQuery,
    ''' SMTPSysCode, smsParty, SMPPSysCode.
    ''' </summary>
    Dim ActivationCodeQ, NewCodePlusQ, ExpiryDateQ As String
    Dim smsMobileQ, emailQ, ActivationStatusQ As String

    Private Sub XActivation_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' End stops the whole process, not just this form, so closing it while unactivated exits
        ' the program.
        If CLVar.DontAskClose = True Then End
    End Sub

    Private Sub XActivation_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' The query runs outside the Try, so an error here is not swallowed by the Catch below.
        Dim ds = CLVar.GenTool.DataSetData("select ActivationCode,BaseSMS,SMSQuery,SMTPSysCode,smsParty,SMPPSysCode from config")
        Try
            ' The reset means that with no config row the base code is empty and the status is not
            ' "registered".
            smsMobileQ = "" : NewCodePlusQ = "" : ActivationStatusQ = "" : emailQ = ""
            If ds.Tables(0).Rows.Count > 0 Then
                ActivationCodeQ = ds.Tables(0).Rows(0).Item(0).ToString
                NewCodePlusQ = ds.Tables(0).Rows(0).Item(1).ToString
                ExpiryDateQ = ds.Tables(0).Rows(0).Item(2).ToString
                smsMobileQ = ds.Tables(0).Rows(0).Item(3).ToString
                ActivationStatusQ = ds.Tables(0).Rows(0).Item(4).ToString
                emailQ = ds.Tables(0).Rows(0).Item(5).ToString
                ' Only four of the six values are decrypted; the activation code and the SMSQuery
                ' value stay as stored.
                NewCodePlusQ = CLVar.GenTool.DecryptSQL(NewCodePlusQ)
                smsMobileQ = CLVar.GenTool.DecryptSQL(smsMobileQ)
                ActivationStatusQ = CLVar.GenTool.DecryptSQL(ActivationStatusQ)
                emailQ = CLVar.GenTool.DecryptSQL(emailQ)
            End If

            ' The new base code is saved encrypted so later sessions derive the same request code.
            If NewCodePlusQ = "" Then
                Dim NewActivationCode As String = CLVar.GenTool.GenerateRNDCode(False, False)
                Dim Sql As String = "Update config set BaseSMS='" & CLVar.GenTool.EncryptSQL(NewActivationCode) & "'"
                NewCodePlusQ = NewActivationCode
                CLVar.GenTool.ExecuteSQL(Sql)
            End If

            If ActivationStatusQ = "registered" Then
                GroupBox1.Enabled = False
                txtMobile.Text = "Software activated"
                txtMobile.ForeColor = Color.Red
                CLVar.DontAskClose = False
                btnActivate.Enabled = False
            Else
                txtMobile.Text = "Copy the code below and send it to:" & vbNewLine & smsMobileQ
                ' For a computer named PC1 and base code X, the input is "PC1X"; ActivateNow
                ' passes that same string to getActivationCode.
                txtCode.Text = CLVar.GenTool.getActivationValue(My.Computer.Name & NewCodePlusQ)
                CLVar.DontAskClose = True
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivate.Click
        ActivateNow()
    End Sub
    Private Sub ActivateNow()
        ' This is an exact, case-sensitive match with no trimming of the typed text.
        If CLVar.GenTool.getActivationCode(My.Computer.Name & NewCodePlusQ) = txtActivationCode.Text Then
            ' The flag is cleared before Close so that closing does not end the application.
            CLVar.DontAskClose = False
            ' Doubling quotes keeps the typed code inside the SQL literal; the status is stored
            ' encrypted, matching the decryption in Shown.
            Dim sql As String = "Update config set ActivationCode='" & txtActivationCode.Text.Replace("'", "''") & "',smsParty='" & CLVar.GenTool.EncryptSQL("registered") & "'"
            CLVar.GenTool.ExecuteSQL(sql)
            MessageBox.Show("Software activated successfully,thanks for your patronage", "Software Activated")
            Close()
        Else
            ' The flag stays set, so closing after a wrong code still ends the program.
            CLVar.DontAskClose = True
            MessageBox.Show("Wrong Activation Code", "Wrong!!!")
        End If
    End Sub

    Private Sub btnViaSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViaSMS.Click
        Dim sms As New Send_SMS
        sms.txtmobile.Text = smsMobileQ
        sms.txtmsg.Text = txtCode.Text
        sms.Show()
    End Sub

    Private Sub btnViaEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViaEmail.Click
        Dim mail As New SendBulkMail
        mail.txtTo.Text = emailQ
        mail.txtBody.Text = txtCode.Text
        mail.Show()
    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        Clipboard.Clear()
        Clipboard.SetText(txtCode.Text)
        MessageBox.Show("Code copied to clipboard,send the code to: " & vbNewLine & smsMobileQ, "success")
    End Sub

    Private Sub btnViaNet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViaNet.Click
        Dim company As String = CLVar.GenTool.SingleValue("select RegisteredCompanyName from config")
        ' Each value is percent-encoded through UrlValue, and the request code is decrypted before
        ' sending.
        Dim genSQL As String = CLVar.ConnectionPathWeb & "activatexmobileoffice.php?GodRules=GodGoverns&ActionType=Is54 vs 15-17&UniqueCode=" & UrlValue(Trim(CLVar.UniqueCode)) & "&SQLStatement=" & UrlValue(CLVar.GenTool.DecryptSQL(txtCode.Text)) & "&computername=" & UrlValue(My.Computer.Name) & "&company=" & UrlValue(company)
        If company = "" Then
            MessageBox.Show("Your company name has not been saved, use SYSTEM SETUP to register your company", "Registration not complete")
            Exit Sub
        End If
        ' DoEvents lets the form repaint around the blocking download.
        Application.DoEvents()
        Dim msg As String = NorvinixWebClient.StringFromURL(genSQL)
        Application.DoEvents()
        ' The reply is split on "++++"; for "x++++success++++ABC", part 1 is "success" and ABC
        ' becomes the activation code.
        Dim wordsplit = Split(msg, "++++")
        If wordsplit.Length > 1 Then
            If wordsplit(1) = "success" Then
                txtActivationCode.Text = wordsplit(2)
                ' The fetched code goes through the same local check as a typed one.
                ActivateNow()
            Else
                MessageBox.Show("Please confirm your payment or you have used this more than 10times", "Access denied", MessageBoxButtons.OK)
            End If
        Else
            MessageBox.Show("Please try again, Internet time out", "Operation was not successful", MessageBoxButtons.OK)
        End If
    End Sub

    Private Shared Function UrlValue(ByVal value As String) As String
        ' Nothing becomes an empty string, so "A B&C" returns "A%20B%26C" and a null value returns
        ' "".
        Return Uri.EscapeDataString(If(value, ""))
    End Function
End Class
