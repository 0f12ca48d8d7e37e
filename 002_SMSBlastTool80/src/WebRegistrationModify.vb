Imports System.ServiceProcess
Imports SMS_Blast_Tool_8._0.xsmsblast
Imports System.Net.Mail
''' <summary>
''' Lets a user load an existing web account from the service and submit changes to it. Retrieve
''' sends the old credentials through getOldRegister, and its eventGetAccountDetails handler fills
''' the form and re-enables Retrieve. Upload checks the fields, builds a ClientManagement record,
''' and sends it to ModifyRegistration. On success it copies the server's reply into CLVar and the
''' Config table and writes an audit entry. Both paths share the UniqueCode and cUniqueCode pair,
''' CLVar.ResellerPackage and the lblHoverControl status label.
''' </summary>
Public Class WebRegistrationModify
    Dim doc() As String
    Dim Result As String = ""
    ''' <summary>
    ''' WithEvents lets eventGetAccountDetails reach getOldRegister_eventGetAccountDetails.
    ''' </summary>
    Private WithEvents getOldRegister As WebProcessors = New WebProcessors
    Private Sub btnRetrieve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetrieve.Click
        Try
            If txtUsername1.Text = "" Or txtPassword1.Text = "" Then
                MessageBox.Show("You have not entered your Credentials", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            lblHoverControl.Text = "Please wait while your account is retrieved!"
            ' This lets the status label repaint before the blocking request runs.
            System.Windows.Forms.Application.DoEvents()
            ' Only the old credentials and the UniqueCode and cUniqueCode pair are sent. The
            ' account fields themselves come back later in gAccdetails.
            Dim regSoap As New xsmsblast.ClientManagement
            regSoap.username = txtUsername1.Text
            regSoap.password = txtPassword1.Text
            regSoap.uniqueCode = UniqueCode
            regSoap.cUniqueCode = cUniqueCode
            ' Retrieve is disabled here so that Enter in the password box and the button cannot
            ' start a second request. getOldRegister_eventGetAccountDetails turns it back on.
            btnRetrieve.Enabled = False
            ' The reply is not read here. It arrives through eventGetAccountDetails and is handled
            ' by getOldRegister_eventGetAccountDetails below.
            getOldRegister.tdgetAccountDetails(regSoap)
        Catch myerror As Exception
            ' This sets the form's own caption, which is then passed to GrabError.
            Text = "Connection failed"
            GrabError(myerror.Message, Text)
        End Try

    End Sub
    Private Sub txtPassword1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPassword1.KeyPress
        ' Enter in the existing-password box starts retrieval, as Retrieve does while it is enabled.
        If e.KeyChar = Chr(13) AndAlso btnRetrieve.Enabled Then
            btnRetrieve_Click(sender, e)
        End If
    End Sub

    Private Sub btnUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpload.Click
        Try
            ' The checks run in order, and the first one that fails shows its message, moves focus
            ' to its box and stops. The Yes/No confirmation is asked only after every field
            ' passes.
            If txtUsername.Text = "" Then
                MessageBox.Show("You have not entered your new username", "Error")
                txtUsername.Focus()
                Exit Sub
            ElseIf txtPassword.Text.Length < 6 Then
                MessageBox.Show("Minimium of 6 characters required for password", "Error")
                txtPassword.Focus()
                Exit Sub
            ElseIf txtReTypePassword.Text <> txtPassword.Text Then
                MessageBox.Show("Please retype your password in both password boxes", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                txtReTypePassword.Focus()
                Exit Sub
            ElseIf txtCompName.Text = "" Or txtContactPhone.Text = "" Then
                MessageBox.Show("You may have not entered your company's name or contact phone", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                txtCompName.Focus()
                Exit Sub
            ElseIf txtContactEmail.Text.IndexOf(".") < 1 Or txtContactEmail.Text.IndexOf("@") < 1 Then
                MessageBox.Show("Incorrect Email Address", "Error")
                txtContactEmail.Focus()
                Exit Sub
            ElseIf txtpasswordHint.Text = "" Then
                MessageBox.Show("Please Enter Password Hint To Enable You Retrieve Your Paasword Incase If Forgotten", "Incomplete Data")
                txtpasswordHint.Focus()
                Exit Sub
            ElseIf MessageBox.Show("Are you sure you want to update your changes", "Choose either yes or no", _
                                 MessageBoxButtons.YesNo, _
                                 MessageBoxIcon.Question) _
                                 = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            lblHoverControl.Text = "Please while system uploads your account!"
            System.Windows.Forms.Application.DoEvents()
            Dim strText As String
            Dim mySQL As String
            ' This proxy comes from GenTool.MakeSoapLink and is used only for the
            ' ModifyRegistration call below. Retrieval goes through getOldRegister instead.
            Dim regSoap As xsmsblast.mitatiasmsBlast = GenTool.MakeSoapLink
            Dim regSMS As New xsmsblast.ClientManagement
            regSMS.country = txtCountry.Text
            regSMS.bundleName = "sms"
            ' The bundle name is always "sms", and the bundle number is the running BlastVersion.
            regSMS.BundleNo = BlastVersion
            regSMS.companyAddress = txtCompAddress.Text
            regSMS.companyName = txtCompName.Text
            regSMS.contactEmail = txtContactEmail.Text
            regSMS.contactMobile = txtContactPhone.Text
            regSMS.contactPerson = txtManager.Text
            ' DOB is sent as the date picker's display text, and retrieval writes it back into the
            ' same Text property.
            regSMS.DOB = dptDOB.Text
            regSMS.freshRegistration = False
            regSMS.password = txtPassword.Text
            regSMS.passwordHint = txtpasswordHint.Text
            regSMS.religion = txtReligion.Text
            ' A non-numeric reseller package is sent as 0.
            regSMS.resellerNo = Val(CLVar.ResellerPackage)
            regSMS.username = txtUsername.Text
            ' The service expects 1 or 0. On retrieval only 1 checks the box.
            regSMS.webAccess = IIf(chkWebLogin.Checked, 1, 0)
            regSMS.uniqueCode = UniqueCode
            regSMS.cUniqueCode = cUniqueCode
            regSMS.passwordHint = txtpasswordHint.Text
            ' The security question's answer is taken from the dropdown's text, which retrieval
            ' fills from netSecurityNameAsnwer.
            regSMS.netSecurityNameAsnwer = ddlsQuestion.Text
            ' regSMS is replaced by the service reply, so registeredVersion and resellerNo below
            ' come from the server.
            regSMS = regSoap.ModifyRegistration(regSMS)

            ' GenTool.ExtractResult pulls the result text out of messageReport, and the branch
            ' below uses that text both as the success test and as the failure message.
            strText = GenTool.ExtractResult(regSMS.messageReport)
            ' Only a result of 1 counts as success. Val turns non-numeric text into 0, so a plain
            ' error message falls to the failure branch.
            If Val(strText) = 1 Then
                ' CLVar is updated before the Config row is written, so in-memory settings match
                ' what is stored.
                CLVar.ServiceType = regSMS.registeredVersion
                CLVar.WebPassword = txtPassword.Text
                CLVar.WebUserName = txtUsername.Text
                CLVar.ResellerPackage = regSMS.resellerNo
                ' The password and service type go through PasswordEncrypt before storing. The
                ' username and company name are stored as typed.
                mySQL = "Update Config set WebUserName = " + GenTool.addbackslash(WebUserName, NorvinixFunctions.DBType.DBString, False) +
                ", WebPassword = " + GenTool.addbackslash(GenTool.PasswordEncrypt(WebPassword, True), NorvinixFunctions.DBType.DBString, False) + _
                ",RegisteredCompanyName=" + GenTool.addbackslash(txtCompName.Text, NorvinixFunctions.DBType.DBString, False) + _
                ",ServiceType=" + GenTool.addbackslash(GenTool.PasswordEncrypt(regSMS.registeredVersion.ToString, True), NorvinixFunctions.DBType.DBString, False) + _
                ",ResellerPackage=" & regSMS.resellerNo
                ' The UPDATE has no WHERE clause, so it sets these columns on every row of Config.
                GenTool.ExecuteSQL(mySQL)
                ' This clears the form, including the new credentials just saved.
                GenTool.ClearControls(Me)
                strText = "Account Updated Succesfully"
                MessageBox.Show("Account Updated Succesfully", "Ok")
                ' The audit entry is written only after the Config update and the form clear have
                ' run.
                GenTool.CreateAuditHistory("Account Modified")
            Else
                GenTool.CreateAuditHistory("Registration Update Failed")
                MessageBox.Show(strText, "Failed")
            End If
            ' The label ends with either the success text or the service's own failure text.
            lblHoverControl.Text = strText
            System.Windows.Forms.Application.DoEvents()
        Catch ex As Exception
            ' Any exception in this block reaches here, whether it comes from the service call or
            ' from the Config update, and the label then shows the connection message.
            GrabError(ex.Message, Me.Text)
            lblHoverControl.Text = "No internet connection,please try again"
        End Try

    End Sub
    Private Sub Web_Security_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' When RememberPassword is set, the stored web credentials fill the retrieval boxes, so
        ' Retrieve can be pressed at once.
        If RememberPassword Then
            txtUsername1.Text = WebUserName
            txtPassword1.Text = WebPassword
        End If
        ' Retrieval is available only with SystemConfigRight.
        btnRetrieve.Enabled = SystemConfigRight
        ' The tool-type box shows the reseller package held at load. Retrieval and upload later
        ' change CLVar.ResellerPackage, but this box is not refreshed.
        txtToolType.Text = CLVar.ResellerPackage.ToString
    End Sub

    Private Sub Web_Security_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' The form is forced back to the normal window state each time it is shown.
        Me.WindowState = FormWindowState.Normal
    End Sub



    Private Sub getOldRegister_eventGetAccountDetails(ByVal gAccdetails As SMS_Blast_Tool_8._0.xsmsblast.ClientManagement) Handles getOldRegister.eventGetAccountDetails
        Try
            Dim strText As String
            ' The same ExtractResult and Val test used by the upload decides success here, so any
            ' text that does not evaluate to 1 is treated as a failure.
            strText = GenTool.ExtractResult(gAccdetails.messageReport)
            ' The service reports success as a result that evaluates to 1. Any other text is shown
            ' to the user as the reason.
            If Val(strText) = 1 Then
                txtCountry.Text = gAccdetails.country
                txtCompAddress.Text = gAccdetails.companyAddress
                txtCompName.Text = gAccdetails.companyName
                txtContactEmail.Text = gAccdetails.contactEmail
                txtContactPhone.Text = gAccdetails.contactMobile
                txtManager.Text = gAccdetails.contactPerson
                ' These writes mirror the fields btnUpload_Click sends, so a retrieve followed by
                ' an upload sends back the same values unless the user edits them.
                dptDOB.Text = gAccdetails.DOB
                ddlsQuestion.Text = gAccdetails.netSecurityNameAsnwer
                txtReligion.Text = gAccdetails.religion
                ' Val turns a non-numeric resellerNo into 0 before it is stored in
                ' CLVar.ResellerPackage.
                CLVar.ResellerPackage = Val(gAccdetails.resellerNo)
                ' Only a webAccess value of exactly 1 checks the box, and any other value leaves
                ' it unchecked.
                chkWebLogin.Checked = IIf(gAccdetails.webAccess = 1, True, False)
                txtpasswordHint.Text = gAccdetails.passwordHint
                GenTool.CreateAuditHistory("Account Retrieved!")
                lblHoverControl.Text = "Account retrival was successful"
            Else
                MessageBox.Show(strText, "System Notice")
                lblHoverControl.Text = strText
            End If
        Catch ex As Exception

        Finally
            ' btnRetrieve is disabled before the request and re-enabled only here, whether or not
            ' the retrieval succeeded.
            btnRetrieve.Enabled = True
        End Try
    End Sub

End Class
