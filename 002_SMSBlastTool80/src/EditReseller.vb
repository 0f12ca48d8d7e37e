''' <summary>
''' Lets a reseller load their account from the SMS blast web service, edit it, and send it back.
''' Retrieve sends the unique code, stored package, username and password to getReseller, fills the
''' text boxes, writes any base64 images to jpg files beside the executable and shows them, then
''' rebuilds the ten-row price grid. Upload checks the form, joins the grid's tier tags and prices
''' into comma lists in txtQty and txtAmt, and posts everything through NewReseller. On result "1"
''' or "2" it copies the reply into the local config table and sets the shared reseller flags in
''' CLVar. The image buttons store base64 text of chosen files in text boxes that Upload sends, and
''' double-clicking a picture previews it full size.
''' </summary>
Public Class EditReseller
#Region "Declaration"
    Dim ResellersmsQty As Long = 0
    ''' <summary>
    ''' Path of the splash image picked with btnSplashScreen; it stays Nothing until one is picked,
    ''' and VB treats Nothing = "" as True, so the preview check also catches that case.
    ''' </summary>
    Dim xPathSS As String
    Dim xPathAB As String
#End Region
#Region "File Upload Button"
    ''' <summary>
    ''' Steps run in a fixed order: local checks, price-list build, control validation,
    ''' confirmation, then the server call, so nothing is sent until every check passes.
    ''' </summary>
    Private Sub btnUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpload.Click
        Try
            Text = "Data Collection Started"
            txtUniqueCode.Text = CLVar.UniqueCode
            ' A mismatch clears both boxes so the user retypes both rather than guessing which one
            ' is wrong.
            If txtNewPassword.Text <> txtRetryNewPassword.Text Then
                MessageBox.Show("Password In Both Boxes Are Not Same", "Incorrect Entry", MessageBoxButtons.OK)
                txtNewPassword.Clear()
                txtRetryNewPassword.Clear()
                txtNewPassword.Focus()
                Return
            End If
            If CLVar.GenTool.ValidateEmail(txtemail.Text) = False Then
                MessageBox.Show("Invalid email address", "Invalid entry")
                txtemail.Focus()
                Return
            End If
            ' Must run before the empty check below, because genCollection clears txtAmt and
            ' txtQty when any grid row lacks a price, after showing its own message.
            genCollection()
            If txtAmt.Text = "" OrElse txtQty.Text = "" Then
                MessageBox.Show("Amount/Quantity generation was not successful", "Please try again later")
                Return
            End If
            'initialize for form validation
            Text = "Authentication started"
            Application.DoEvents()
            ' Runs only after txtAmt and txtQty have been filled by genCollection.
            If CLVar.GenTool.ValidateControls(Me) = False Then
                Return
            End If
            If MessageBox.Show("Are you sure you want to Modify this registration", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Return
            End If

            ' The Finally block turns the button back on for every exit path, including the early
            ' Returns above it.
            btnUpload.Enabled = False
            Text = "Please wait while system connect to the server..."
            Application.DoEvents()
            Dim soaplink As xsmsblast.mitatiasmsBlast = CLVar.GenTool.MakeSoapLink
            Dim xRep As New xsmsblast.ResellerManagement
            With xRep
                .aboutusScreen = txtAboutUS.Text
                .companyAddress = txtCompanyAddress.Text
                .companyName = txtCompName.Text
                .companywebSite = txtWebsite.Text
                .emailAddress = txtemail.Text
                .mobileNumber = txtMobile.Text
                .paaccountName = txtAccountName.Text
                .paaccountNumber = txtAcountNumber.Text
                .pabankBranch = txtBankBranch.Text
                .pabankName = txtBankName.Text
                .pacurrencyName = txtCurSymbol.Text
                .paMessage = txtPayNotice.Text
                .ptamt = txtAmt.Text
                .ptqty = txtQty.Text
                .resellerCode = txtToolType.Text
                .splashScreen = txtSplashScreen.Text
                .uniqueCode = CLVar.UniqueCode
                .webusername = txtRellerusername.Text
                .Password = txtNewPassword.Text
                ' False marks this call to NewReseller as a change to an existing account, not a
                ' new registration.
                .freshRegistration = False
                .showResellerModule = chkWebLogin.Checked
            End With
            ' The reply replaces xRep, so the config update below stores the server's returned
            ' values, not the text boxes.
            xRep = soaplink.NewReseller(xRep)
            Dim xResult As String = CLVar.GenTool.ExtractResult(xRep.messageReport)
            ' The download thread starts whatever the result is, before the result is checked.
            Dim thread2 = New Threading.Thread(AddressOf CLVar.GenTool.goDownloadReseller)
            thread2.Start()
            ' "1" means full success and "2" partial success. Both still update the local config,
            ' and only the message shown differs.
            If xResult = "1" Or xResult = "2" Then
                CLVar.ResellerPackage = xRep.resellerCode
                ' The UPDATE has no WHERE clause, so it writes every row of config. Each value
                ' goes through addbackslash as a DBString. IsReseller stores PasswordEncrypt("1")
                ' rather than a plain 1.
                Dim strSql As String = "Update config Set " & _
                                       "raccountName=" & CLVar.GenTool.addbackslash(xRep.paaccountName, NorvinixFunctions.DBType.DBString, False) & "," & _
                                        "raccountNumber=" & CLVar.GenTool.addbackslash(xRep.paaccountNumber, NorvinixFunctions.DBType.DBString, False) & "," & _
                                        "rbankBranch=" & CLVar.GenTool.addbackslash(xRep.pabankBranch, NorvinixFunctions.DBType.DBString, False) & "," & _
                                        "rbankName=" & CLVar.GenTool.addbackslash(xRep.pabankName, NorvinixFunctions.DBType.DBString, False) & "," & _
                                        "rMessage=" & CLVar.GenTool.addbackslash(xRep.paMessage, NorvinixFunctions.DBType.DBString, False) & "," & _
                                        "rCompanyName=" & CLVar.GenTool.addbackslash(xRep.companyName, NorvinixFunctions.DBType.DBString, False) & "," & _
                                        "rMobileContacts=" & CLVar.GenTool.addbackslash(xRep.mobileNumber, NorvinixFunctions.DBType.DBString, False) & "," & _
                                        "rCompanyWebSite=" & CLVar.GenTool.addbackslash(xRep.companywebSite, NorvinixFunctions.DBType.DBString, False) & "," & _
                                        "rCompanyAddress=" & CLVar.GenTool.addbackslash(xRep.companyAddress, NorvinixFunctions.DBType.DBString, False) & "," & _
                                        "rCompanyEmail=" & CLVar.GenTool.addbackslash(xRep.emailAddress, NorvinixFunctions.DBType.DBString, False) & "," & _
                                        "rqty=" & CLVar.GenTool.addbackslash(xRep.ptqty, NorvinixFunctions.DBType.DBString, False) & "," & _
                                        "ramt=" & CLVar.GenTool.addbackslash(xRep.ptamt, NorvinixFunctions.DBType.DBString, False) & "," & _
                                        "ShowReseller=" & "1," & _
                                        "IsReseller=" & CLVar.GenTool.addbackslash(CLVar.GenTool.PasswordEncrypt("1"), NorvinixFunctions.DBType.DBString, False)
                ' ResellerPackage was just taken from the returned resellerCode, so the stored
                ' package follows the server's answer.
                strSql &= "," & "ResellerPackage=" & CLVar.GenTool.addbackslash(CLVar.ResellerPackage, NorvinixFunctions.DBType.DBString, False)
                CLVar.ResellerSystem = True

                CLVar.GenTool.ExecuteSQL(strSql)
                If xResult = "1" Then
                    MessageBox.Show("Your reseller's acount was modified successfully", "Success")
                Else
                    MessageBox.Show(xResult, "Some section failed,please try again later")

                End If

                ' Clears the form and both grid columns. The cell Tags set by goCauseIncrease are
                ' not cleared.
                CLVar.GenTool.ClearControls(Me)
                For xTag As Short = 0 To grd.RowCount - 1
                    grd.Rows(xTag).Cells(0).Value = ""
                    grd.Rows(xTag).Cells(1).Value = ""
                Next
            Else
                MessageBox.Show(xResult, "System Notice")
            End If
        Catch ex As Exception
            ' Any exception in the Try, including from the SQL or grid code, is reported as a
            ' connection failure.
            Text = "Internet connection failed,please connect and try again"

            MessageBox.Show("Internet connection failed,please connect and try again", "Internet timeout")
        Finally
            btnUpload.Enabled = True
        End Try
    End Sub
#End Region
#Region "Retrieve Button"
    ''' <summary>
    ''' Fetches the account using the username and password typed here, plus CLVar.ResellerPackage
    ''' stored by an earlier upload.
    ''' </summary>
    Private Sub btnDisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisplay.Click
        Try
            If txtPassword.Text = "" OrElse txtRellerusername.Text = "" Then
                MessageBox.Show("You have not entered your uername or password", "empty username or password", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
            Text = "Wait while system retrieved your reseller account details"
            Application.DoEvents()

            Dim soaplink As xsmsblast.mitatiasmsBlast = CLVar.GenTool.MakeSoapLink
            Dim xRep As New xsmsblast.ResellerManagement
            With xRep
                .uniqueCode = CLVar.UniqueCode
                .resellerCode = CLVar.ResellerPackage
                .Password = txtPassword.Text
                .webusername = txtRellerusername.Text
            End With
            xRep = soaplink.getReseller(xRep)
            Dim xResult As String = CLVar.GenTool.ExtractResult(xRep.messageReport)
            If xResult = "1" Then
                ' Every field, including the password box, is overwritten with what the server
                ' returned.
                txtRellerusername.Text = CType(xRep.webusername, String)
                txtBankName.Text = CType(xRep.pabankName, String)
                txtAboutUS.Text = CType(xRep.aboutusScreen, String)
                txtCompanyAddress.Text = CType(xRep.companyAddress, String)
                txtCompName.Text = CType(xRep.companyName, String)
                txtWebsite.Text = CType(xRep.companywebSite, String)
                txtemail.Text = CType(xRep.emailAddress, String)
                txtMobile.Text = CType(xRep.mobileNumber, String)
                txtAccountName.Text = CType(xRep.paaccountName, String)
                txtAcountNumber.Text = CType(xRep.paaccountNumber, String)
                txtBankBranch.Text = CType(xRep.pabankBranch, String)
                txtCurSymbol.Text = CType(xRep.pacurrencyName, String)
                txtPayNotice.Text = CType(xRep.paMessage, String)
                txtPassword.Text = CType(xRep.Password, String)
                txtAmt.Text = CType(xRep.ptamt, String)
                txtQty.Text = CType(xRep.ptqty, String)
                txtToolType.Text = CType(xRep.resellerCode, String)
                txtSplashScreen.Text = CType(xRep.splashScreen, String)
                chkWebLogin.Checked = xRep.showResellerModule
                ' Images arrive as base64 text and are written to fixed file names in the startup
                ' folder. An empty string skips the write, so a file from an earlier retrieve can
                ' remain.
                If Trim(xRep.splashScreen) <> "" Then CLVar.GenTool.Base64Decode(Application.StartupPath & "\smssplashA.jpg", xRep.splashScreen)
                If Trim(xRep.aboutusScreen) <> "" Then CLVar.GenTool.Base64Decode(Application.StartupPath & "\smsaboutusA.jpg", xRep.aboutusScreen)
                ' The forward-slash path names the same file written above with a backslash. The
                ' picture loads whenever the file exists, even if this reply had no image.
                If IO.File.Exists(Application.StartupPath & "/smsaboutusA.jpg") = True Then PicAboutUS.BackgroundImage = Bitmap.FromFile(Application.StartupPath & "/smsaboutusA.jpg")
                If IO.File.Exists(Application.StartupPath & "/smssplashA.jpg") = True Then picSplashScreen.BackgroundImage = Bitmap.FromFile(Application.StartupPath & "/smssplashA.jpg")
                ' Called last because txtAmt must already hold the returned price list.
                goResponse()
            Else
                MessageBox.Show(xResult, "System Notice")
            End If

            Text = "Connection to the server completed"
        Catch ex As Exception
            MessageBox.Show("Internet connection failed,please connect and try again", "Internet timeout")
        End Try
    End Sub
    Private Sub goResponse()
        goCauseIncrease()
        Dim x2 As String = txtAmt.Text
        Dim split() As String = x2.Split(",")
        For I As Short = 0 To split.Length - 1
            grd.Rows(I).Cells(1).Value = split(I)
            Application.DoEvents()
        Next
    End Sub
    ''' <summary>
    ''' Builds the comma lists sent as ptqty and ptamt. Commas are removed from each value first so
    ''' the joining commas remain the only separators, which turns a tag of "1,000" into "1000".
    ''' </summary>
    Private Sub genCollection()
        Dim strAmt As String = ""
        Dim strQty As String = ""
        ' Walks from the last row to the first. With tags 0, 1,000 and 10,000 priced 5, 4 and 3,
        ' strQty becomes "10000,1000,0" and strAmt becomes "3,4,5".
        For I As Short = grd.RowCount - 1 To 0 Step -1
            ' One missing price stops the whole build and leaves both outputs empty, which
            ' btnUpload_Click checks for.
            If grd.Rows(I).Cells(1).Value Is Nothing OrElse grd.Rows(I).Cells(1).Value.ToString = "" Then
                MessageBox.Show("You Have Not Entered Price Per Sms For The Row Containing " & grd.Rows(I).Cells(0).Value.ToString, "Please Fill All The Fields")
                txtAmt.Text = ""
                txtQty.Text = ""
                Return
            ElseIf strAmt = "" Then
                strQty = Replace(grd.Rows(I).Cells(0).Tag, ",", "")
                strAmt = Replace(grd.Rows(I).Cells(1).Value, ",", "")
            Else
                strQty &= "," & Replace(grd.Rows(I).Cells(0).Tag, ",", "")
                strAmt &= "," & Replace(grd.Rows(I).Cells(1).Value, ",", "")
            End If
        Next I
        txtAmt.Text = strAmt
        txtQty.Text = strQty
    End Sub
    ''' <summary>
    ''' Resets the grid to exactly ten rows. Each row's Tag holds the lower bound of its tier, such
    ''' as "1,000" for 1,001 to 10,000, and genCollection sends it as the tier quantity.
    ''' </summary>
    Private Sub goCauseIncrease()
        grd.RowCount = 10
        grd.Rows(0).Cells(0).Value = "Between 1 To 1,000"
        grd.Rows(0).Cells(0).Tag = "0"
        grd.Rows(1).Cells(0).Value = "Between 1,001 To 10,000"
        grd.Rows(1).Cells(0).Tag = "1,000"
        grd.Rows(2).Cells(0).Value = "Between 10,001 To 50,000"
        grd.Rows(2).Cells(0).Tag = "10,000"
        grd.Rows(3).Cells(0).Value = "Between 50,001 To 100,000"
        grd.Rows(3).Cells(0).Tag = "50,000"
        grd.Rows(4).Cells(0).Value = "Between 100,001 To 200,000"
        grd.Rows(4).Cells(0).Tag = "100,000"
        grd.Rows(5).Cells(0).Value = "Between 200,001 To 500,000"
        grd.Rows(5).Cells(0).Tag = "200,000"
        grd.Rows(6).Cells(0).Value = "Between 500,001 To 1,000,000"
        grd.Rows(6).Cells(0).Tag = "500,000"
        grd.Rows(7).Cells(0).Value = "Between 1,000,001 To 2,000,000"
        grd.Rows(7).Cells(0).Tag = "1,000,000"
        grd.Rows(8).Cells(0).Value = "Between 2,000,001 To 5,000,000"
        grd.Rows(8).Cells(0).Tag = "2,000,000"
        grd.Rows(9).Cells(0).Value = "Above 5,000,001"
        grd.Rows(9).Cells(0).Tag = "5,000,000"
    End Sub
#End Region

    ''' <summary>
    ''' An empty path from getAnyFile ends the handler without changing the current picture.
    ''' </summary>
    Private Sub btnSplashScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSplashScreen.Click
        xPathSS = CLVar.GenTool.getAnyFile("*.*|*.*", False, False)
        If xPathSS = "" Then Return
        Dim encodedImage As String = ""
        Try
            ' The old image is disposed only after the new one is in place. If FromFile throws,
            ' the old picture stays in the box.
            Dim xOldImage As Image = picSplashScreen.BackgroundImage
            picSplashScreen.BackgroundImage = Bitmap.FromFile(xPathSS)
            If xOldImage IsNot Nothing Then xOldImage.Dispose()
            picSplashScreen.BackgroundImageLayout = ImageLayout.Stretch
            ' The base64 text goes into txtSplashScreen, which btnUpload_Click sends as
            ' splashScreen.
            txtSplashScreen.Text = CLVar.GenTool.Base64Encode(xPathSS, encodedImage)
        Catch ex As Exception
            MessageBox.Show("Invalid picture", "Please select image file")
        End Try
    End Sub

    ''' <summary>
    ''' Works the same way as the splash button, but for the about-us picture and txtAboutUS.
    ''' </summary>
    Private Sub btnAboutUs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAboutUs.Click
        xPathAB = CLVar.GenTool.getAnyFile("*.*|*.*", False, False)
        If xPathAB = "" Then Return
        Dim encodedImage As String = ""
        Try
            PicAboutUS.BackgroundImage = Bitmap.FromFile(xPathAB)
            PicAboutUS.BackgroundImageLayout = ImageLayout.Stretch
            txtAboutUS.Text = CLVar.GenTool.Base64Encode(xPathAB, encodedImage)
        Catch ex As Exception
            MessageBox.Show("Invalid picture", "Please select image file")
        End Try

    End Sub

    ''' <summary>
    ''' An empty path only shows a message and then carries on. FromFile then throws, and the empty
    ''' Catch ends the handler quietly. Images loaded by retrieve do not set xPathSS, so only a
    ''' locally chosen file can be previewed.
    ''' </summary>
    Private Sub picSplashScreen_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles picSplashScreen.DoubleClick
        If xPathSS = "" Then MessageBox.Show("Please choose your splash screen image", "Invalid image")
        Try
            ' Using disposes both the preview form and the image once the dialog closes.
            Using frm As New Splash_Screen_temp, xImage As Image = Bitmap.FromFile(xPathSS)
                frm.BackgroundImage = xImage
                frm.BackgroundImageLayout = ImageLayout.Stretch
                frm.ShowDialog()
            End Using
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the splash preview, but using xPathAB and the AboutTheBox form.
    ''' </summary>
    Private Sub PicAboutUS_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicAboutUS.DoubleClick
        If xPathAB = "" Then MessageBox.Show("Please choose your about us image", "Invalid image")
        Try
            Dim frm = New AboutTheBox
            frm.BackgroundImage = Bitmap.FromFile(xPathAB)
            frm.BackgroundImageLayout = ImageLayout.Stretch
            frm.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Pressing Enter in the password box runs the retrieve. The handler ignores its arguments, so
    ''' passing Nothing is enough.
    ''' </summary>
    Private Sub txtPassword_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPassword.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnDisplay_Click(Nothing, Nothing)
        End If
    End Sub
End Class
