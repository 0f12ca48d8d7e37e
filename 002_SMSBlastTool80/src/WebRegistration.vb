''' <summary>
''' A Windows form that checks a registration entry, sends it to a SOAP service through
''' GenTool.MakeSoapLink and, on success, saves the returned codes and credentials to the local
''' Config table. Route choices come from getRouteInfor: GetRoutes starts the request, and its
''' eventResponsegetRouteDs event passes the DataSet to populateCombo, which fills a name combo and
''' an ID combo in the same row order. btnUpload_Click validates the fields, builds a
''' ClientManagement request, calls ModifyRegistration and acts on the extracted result. A caller
''' sets IsAccountMovement and RouteId before showing the form, and can read IsSuccessful after it
''' closes.
''' </summary>
Public Class WebRegistration

    ''' <summary>
    ''' Fetches the route list and raises eventResponsegetRouteDs with the result; it is disposed
    ''' when the form closes.
    ''' </summary>
    Private WithEvents getRouteInfor As New WebProcessors
    ''' <summary>
    ''' When True, the request is flagged as an account activation, the known RouteId is
    ''' preselected, Config also gets conversionStatus=1, and the summary opens as an MDI child
    ''' rather than modally.
    ''' </summary>
    Private _IsAccountMovement As Boolean
    ''' <summary>
    ''' netUsername and netPassword are passed unchanged into the registration request.
    ''' </summary>
    Public Property netPassword As String
    Public Property netUsername As String
    Private _isReseller As Boolean
    Private _IsSuccessful As Boolean
    Public Property isReseller As Boolean
        Get
            Return _isReseller
        End Get
        Set(ByVal value As Boolean)
            _isReseller = value
        End Set
    End Property
    ''' <summary>
    ''' Becomes True only after the Config update succeeds, just before Close. Every failure path
    ''' sets it to False, and a validation stop leaves it as it was.
    ''' </summary>
    Public Property IsSuccessful As Boolean
        Get
            Return _IsSuccessful
        End Get
        Set(ByVal value As Boolean)
            _IsSuccessful = value
        End Set
    End Property
    Public Property IsAccountMovement As Boolean
        Get
            Return _IsAccountMovement
        End Get
        Set(ByVal value As Boolean)
            _IsAccountMovement = value
        End Set
    End Property
    ''' <summary>
    ''' Route ID that populateCombo preselects, and only when IsAccountMovement is True. If no
    ''' downloaded ID matches, nothing is selected.
    ''' </summary>
    Friend RouteId As Short = 0

    Private Sub btnUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpload.Click
        Try
            If txtUsername.Text = "" Then
                MessageBox.Show("You have not entered your new username", "Error")
                txtUsername.Focus()
                Exit Sub
            End If

            ' A password of exactly 6 characters passes.
            If txtPassword.Text.Length < 6 Then
                MessageBox.Show("Minimium of 6 characters required for password", "Error")
                txtPassword.Focus()
                Exit Sub
            End If

            If txtReTypePassword.Text <> txtPassword.Text Then
                MessageBox.Show("Please retype your password in both password boxes", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtReTypePassword.Focus()
                Exit Sub
            End If

            If txtCompName.Text = "" Or txtContactPhone.Text = "" Then
                MessageBox.Show("You may have not entered your company's name or contact phone", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtCompName.Focus()
                Exit Sub
            End If

            If txtContactEmail.Text.IndexOf(".") < 1 Or txtContactEmail.Text.IndexOf("@") < 1 Then
                MessageBox.Show("Incorrect email address", "Error")
                txtContactEmail.Focus()
                Exit Sub
            End If

            If txtpasswordHint.Text = "" Then
                MessageBox.Show("Please Enter Password Hint To Enable You Retrieve Your Paasword Incase If Forgotten", "Incomplete Data")
                txtpasswordHint.Focus()
                Exit Sub
            End If


            If cboRoute.Text = "" Then
                MessageBox.Show("You have not selected your route", "Error")
                cboRoute.Focus()
                Exit Sub
            End If

            ' Answering No leaves the form open with its fields unchanged.
            If MessageBox.Show("Are you sure you want to create this record", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

            ' DoEvents repaints the label before the blocking web call.
            lblHoverControl.Text = "Please wait while registration continues....." : Application.DoEvents()

            Dim sms As xsmsblast.mitatiasmsBlast = GenTool.MakeSoapLink
            Dim nc As New xsmsblast.ClientManagement

            nc.bundleName = "sms"
            nc.BundleNo = CInt(BlastVersion)

            nc.companyAddress = txtCompAddress.Text
            nc.companyName = txtCompName.Text
            nc.contactEmail = txtContactEmail.Text
            nc.contactMobile = txtContactPhone.Text
            nc.contactPerson = txtManager.Text
            nc.DOB = dptDOB.Text

            nc.freshRegistration = True
            nc.password = txtPassword.Text
            nc.passwordHint = txtpasswordHint.Text
            nc.religion = txtReligion.Text
            ' The request sends the ID from cboRouteID, whose index follows cboRoute. Val returns
            ' 0 for empty or non-numeric text.
            nc.route = Val(cboRouteID.Text)
            nc.resellerNo = Val(ResellerPackage)
            nc.username = txtUsername.Text
            ' The web-login checkbox is sent as 1 or 0.
            nc.webAccess = IIf(chkWebLogin.Checked, 1, 0)
            nc.country = txtCountry.Text
            nc.isAccountActivation = _IsAccountMovement
            nc.IsReseller = _isReseller
            nc.netUsername = _netUsername
            nc.netPassword = _netPassword
            nc.passwordHint = txtpasswordHint.Text
            nc.netSecurityNameAsnwer = ddlsQuestion.Text
            ' The request object is replaced by the service's reply. uniqueCode, cUniqueCode,
            ' registeredVersion and messageReport are all read from this returned object.
            nc = sms.ModifyRegistration(nc)
            Dim ExtractResponse = GenTool.ExtractResult(nc.messageReport)

            ' Val reads leading digits, so "1" means success and any non-numeric reply gives 0 and
            ' fails. The reply text is then shown to the user as the reason.
            If Val(ExtractResponse) = 1 Then

                lblHoverControl.Text = "Registration was successful"
                ' These shared globals are set before the Config write, so they keep the new
                ' values even if that write fails.
                WebPassword = txtPassword.Text
                WebUserName = txtUsername.Text
                UniqueCode = nc.uniqueCode
                cUniqueCode = nc.cUniqueCode

                ' The two statements differ only in the conversionStatus=1 column added for
                ' account movement. WebPassword and ServiceType are stored through
                ' PasswordEncrypt, and smsParty through EncryptSQL.
                If Not _IsAccountMovement Then
                    SQL = "Update Config set UniqueCode=" & GenTool.addbackslash(UniqueCode, NorvinixFunctions.DBType.DBString, False) & ",WebUserName=" & GenTool.addbackslash(WebUserName, NorvinixFunctions.DBType.DBString, False) & ",WebPassword=" & GenTool.addbackslash(GenTool.PasswordEncrypt(WebPassword, True), NorvinixFunctions.DBType.DBString, False) & ",cUniqueCode=" & GenTool.addbackslash(cUniqueCode, NorvinixFunctions.DBType.DBString, False) & ",RegisteredCompanyName=" & GenTool.addbackslash(txtCompName.Text, NorvinixFunctions.DBType.DBString, False) & ",smsParty=" & GenTool.addbackslash(GenTool.EncryptSQL("registered"), NorvinixFunctions.DBType.DBString, False) & ",ServiceType=" & GenTool.addbackslash(GenTool.PasswordEncrypt(nc.registeredVersion.ToString, True), NorvinixFunctions.DBType.DBString, False)
                Else
                    SQL = "Update Config set UniqueCode=" & GenTool.addbackslash(UniqueCode, NorvinixFunctions.DBType.DBString, False) & ",WebUserName=" & GenTool.addbackslash(WebUserName, NorvinixFunctions.DBType.DBString, False) & ",WebPassword=" & GenTool.addbackslash(GenTool.PasswordEncrypt(WebPassword, True), NorvinixFunctions.DBType.DBString, False) & ",cUniqueCode=" & GenTool.addbackslash(cUniqueCode, NorvinixFunctions.DBType.DBString, False) & ",RegisteredCompanyName=" & GenTool.addbackslash(txtCompName.Text, NorvinixFunctions.DBType.DBString, False) & ",smsParty=" & GenTool.addbackslash(GenTool.EncryptSQL("registered"), NorvinixFunctions.DBType.DBString, False) & ",ServiceType=" & GenTool.addbackslash(GenTool.PasswordEncrypt(nc.registeredVersion.ToString, True), NorvinixFunctions.DBType.DBString, False) & ",conversionStatus=1"
                End If

                ' The remaining setup runs only after the local write succeeds. ServiceType is
                ' updated from the reply before FinalizeSystemSetup and the reseller download.
                If GenTool.ExecuteDatabase(SQL, False) Then
                    ServiceType = nc.registeredVersion
                    GenTool.FinalizeSystemSetup()
                    GenTool.goDownloadReseller(False)
                    GenTool.CreateAuditHistory("Registration was successful")
                    ' The summary form is filled from the entered fields and the returned unique
                    ' code.
                    Dim x As New Print_Preview

                    x.lblpassword.Text = txtPassword.Text
                    x.lblUsername.Text = txtUsername.Text
                    x.lblUniqueCode.Text = nc.uniqueCode
                    x.lblDOB.Text = dptDOB.Text
                    x.LblPasswordHint.Text = txtpasswordHint.Text

                    ' A new registration shows the summary modally before closing. Account
                    ' movement shows it modeless as an MDI child, so it stays open after this form
                    ' is closed.
                    If Not _IsAccountMovement Then
                        x.ShowDialog(Me)
                        _IsSuccessful = True
                        Close()
                    Else
                        x.Show()
                        x.MdiParent = frmGlobalSMSCenter
                        _IsSuccessful = True
                        Close()
                    End If

                Else
                    ' At this point the remote account exists but Config does not hold it, so the
                    ' user is pointed to the activation screen.
                    _IsSuccessful = False
                    GenTool.CreateAuditHistory("Registration Update Failed")
                    MessageBox.Show("Your computer's database was not updated, but you have created your account successfully. Please use Activate Existing Account Interface to download it", "Failed Update")
                End If

            Else
                _IsSuccessful = False
                GenTool.CreateAuditHistory("Registration Failed")
                lblHoverControl.Text = ExtractResponse
                MessageBox.Show(ExtractResponse, "Failed")

            End If

        Catch ex As Exception
            ' Every exception in the handler is reported as an internet timeout, including ones
            ' raised by the database or form code. GrabError receives the message and this form's
            ' caption.
            _IsSuccessful = False
            MessageBox.Show("Internet time out please try again later", "Please connect Internet")
            lblHoverControl.Text = "Internet Timeout"
            GrabError(ex.Message, Text)
        End Try
    End Sub

    Private Sub WebRegistration_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Errors from Dispose are ignored so that closing always goes ahead.
            getRouteInfor.Dispose()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Web_Security_New_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        WindowState = FormWindowState.Normal
        ' The first load is silent, and only the label shows the outcome.
        GetRoutes(False)
    End Sub
    Private Sub cboRoute_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRouteID.SelectedIndexChanged, cboRoute.SelectedIndexChanged, ddlsQuestion.SelectedIndexChanged
        ' Both combos are filled row by row from the same table, so equal indexes pair a route
        ' name with its ID. Any of the three handled combos copies the name combo's index into the
        ' ID combo.
        cboRouteID.SelectedIndex = cboRoute.SelectedIndex
    End Sub
    Private Sub btnCheckRoute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckRoute.Click
        GetRoutes(True)
    End Sub
    Private fc As Short = 1

    Private CanShout As Boolean

    Private Sub GetRoutes(ByVal shout As Boolean)
        Try
            ' The list arrives later through the event, so the shout flag is stored in a field for
            ' populateCombo to read.
            CanShout = shout
            lblHoverControl.Text = "Please wait while system downloads available routes" : Application.DoEvents()
            ' The button stays disabled until populateCombo's Finally block turns it back on.
            btnCheckRoute.Enabled = False : getRouteInfor.tdGetRoute()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub populateCombo(ByVal ds As DataSet)
        Dim i As Integer
        Dim fc2 As Short
        Try
            ' A Nothing DataSet leaves the existing items in place, and the preselect below still
            ' runs over them.
            If Not ds Is Nothing Then
                cboRoute.Items.Clear() : cboRouteID.Items.Clear()
                ' Column 0 holds the route ID and column 1 holds its display name.
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    cboRouteID.Items.Add(ds.Tables(0).Rows(i).Item(0))
                    cboRoute.Items.Add(ds.Tables(0).Rows(i).Item(1))
                Next
                If CanShout Then MessageBox.Show("Routes were downloaded successfully", "Success")
                lblHoverControl.Text = "Route update was complete"
            Else
                If CanShout Then MessageBox.Show("Internet connection failed", "Internet Timeout")
                lblHoverControl.Text = "Internet connection failed,please try again"
            End If

            If _IsAccountMovement Then
                For fc2 = 0 To cboRouteID.Items.Count - 1
                    ' Val turns each stored ID into a number so it can be compared with the Short
                    ' RouteId. Both combos are set to the match so they stay paired.
                    If Val(cboRouteID.Items(fc2)) = RouteId Then
                        cboRouteID.SelectedIndex = fc2 : cboRoute.SelectedIndex = fc2 : Exit For
                    End If
                Next
            End If
        Catch ex As Exception
            ' This also catches a DataSet that has no tables.
            If CanShout Then MessageBox.Show("Internet TimeOut,Please Try Again", "Internet disconnected")
            lblHoverControl.Text = "Internet connection failed,please try again"
        Finally
            ' Runs on every path, so the check button is always enabled again after a download
            ' attempt.
            btnCheckRoute.Enabled = True : Application.DoEvents()
        End Try
    End Sub
    ''' <summary>
    ''' Forwards the route DataSet delivered by getRouteInfor, which may be Nothing, to
    ''' populateCombo.
    ''' </summary>
    Private Sub getRouteInfor_eventResponsegetRouteDs(ByVal xdataset As DataSet) Handles getRouteInfor.eventResponsegetRouteDs
        populateCombo(xdataset)
    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click

    End Sub

End Class
