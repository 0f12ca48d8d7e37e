' Activates an existing account from the username and password typed into the form. It sends them,
' with the stored reseller number, to a SOAP registration call marked as an account activation. On
' a "1" result it saves the returned identifiers to shared variables and the config table, then
' runs the balance, reseller-download and setup-finishing steps. Pressing Enter in the password
' box runs the same handler.
Imports SMS_Blast_Tool_8._0.xsmsblast

Public Class ActivateOldUser
    Private Sub btnUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpload.Click
        Try
            If txtUsername.Text = "" Then
                MessageBox.Show("You have not entered your username", "Incomplete data")
                txtUsername.Focus()
                Exit Sub
            End If
            If txtPassword.Text = "" Then
                MessageBox.Show("You have not entered your password", "Incomplete data")
                txtPassword.Focus()
                Exit Sub
            End If
            btnUpload.Enabled = False
            Me.Text = "Activating your account...please wait"
            WebPassword = txtUsername.Text
            WebPassword = txtPassword.Text
            Dim xsms As mitatiasmsBlast = CLVar.GenTool.MakeSoapLink
            Dim xserviceSListRoot As New ClientManagement
            xserviceSListRoot.username = txtUsername.Text
            xserviceSListRoot.password = txtPassword.Text
            ' Val reads only leading digits, so a reseller value of "12a" is sent as 12 and an
            ' empty one as 0.
            xserviceSListRoot.resellerNo = Val(ResellerPackage)
            xserviceSListRoot.isAccountActivation = True
            xserviceSListRoot = xsms.getRegistration(xserviceSListRoot)
            ' Only the extracted text "1" counts as success; any other result is shown to the user
            ' as it is, in the Else branch.
            Dim Mesx As String = GenTool.ExtractResult(xserviceSListRoot.messageReport)
            If Mesx = "1" Then
                ' The server's reseller number replaces the one that was sent.
                ResellerPackage = xserviceSListRoot.resellerNo
                UniqueCode = xserviceSListRoot.uniqueCode
                cUniqueCode = xserviceSListRoot.cUniqueCode
                WebUserName = txtUsername.Text
                WebPassword = txtPassword.Text
                ServiceType = xserviceSListRoot.registeredVersion
                Me.Text = "Activation was successfull"
                Application.DoEvents()
                Dim myreseller As String = IIf(xserviceSListRoot.IsReseller, "1", "0")
                ' Quoted text values have single quotes doubled. The other four values are passed
                ' through addbackslash and added with no quotes of their own. With no WHERE
                ' clause, every row of config is updated.
                Dim sql As String = "Update config set ServiceType='" & Replace(GenTool.PasswordEncrypt(xserviceSListRoot.registeredVersion, True), "'", "''") & "',UniqueCode='" & Replace(UniqueCode, "'", "''") & "',cUniqueCode=" & GenTool.addbackslash(cUniqueCode, 0, False) & ",WebUserName='" & Replace(WebUserName, "'", "''") & "',WebPassword='" & Replace(GenTool.PasswordEncrypt(WebPassword, True), "'", "''") & "',ResellerPackage='" & Replace(CStr(ResellerPackage), "'", "''") & "',RegisteredCompanyName=" & GenTool.addbackslash(xserviceSListRoot.companyName, 0, False) & ",smsParty=" & GenTool.addbackslash(GenTool.EncryptSQL("registered"), 0, False) & ",IsReseller=" & GenTool.addbackslash(GenTool.PasswordEncrypt(myreseller), 0, False)
                frmGlobalSMSCenter.mnuToollReseller.Visible = xserviceSListRoot.IsReseller
                GenTool.ExecuteSQL(sql)
                RegisteredCompanyName = xserviceSListRoot.companyName
                ' These setup steps run only after the config update and shared variables are set.
                GenTool.getSMSBalance(Me, btnUpload)
                Application.DoEvents()
                Me.Text = "Activation was successful,setup continues"
                GenTool.goDownloadReseller(False)
                GenTool.FinalizeSystemSetup()
                MessageBox.Show("Existing Account Was Successfully Activated", "Success")
                ' The fields are cleared only on success, so a failed attempt can be retried
                ' without retyping.
                txtUsername.Clear()
                txtPassword.Clear()
            Else
                MessageBox.Show(Mesx, "System Message")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "System Message")
        Finally
            btnUpload.Enabled = True
        End Try
    End Sub

    Private Sub txtPassword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPassword.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                ' Passing Nothing for sender and e works because the handler reads neither.
                btnUpload_Click(Nothing, Nothing)
            End If
        Catch ex As Exception

        End Try

    End Sub
End Class
