' Collects a reseller's company, bank-payment, login and branding details plus a per-tier SMS
' price table, registers the reseller through a SOAP service, and writes the outcome into the
' local config table. The load routine fills ten grid rows with tier labels in column 0 and each
' tier's lower bound in that cell's Tag. genCollection turns those Tags and the typed prices into
' the comma-joined txtQty and txtAmt strings that the upload handler sends. The upload runs in a
' fixed order: local checks, billing query and confirmation, the registration call, then the
' config update and form reset when it succeeds. The picture buttons keep the chosen file's path
' in a field and its Base64 text in a text box, and the double-click previews reopen the file from
' that path.
Imports System.threading 
Public Class NewReseller
     
    ''' <summary>
    ''' Compared with CLVar.QtyLeft in the upload handler, where registration stops only when this
    ''' value is larger.
    ''' </summary>
    Dim ResellersmsQty As Long = 0
    Dim ptamt As String
    Dim ptqty As String
    ''' <summary>
    ''' Last file paths picked for the splash and about-us images; the preview handlers reload the
    ''' image from these paths, not from the picture boxes.
    ''' </summary>
    Dim xPathSS As String
    Dim xPathAB As String
    Private Sub NewReseller_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
       
        ' Each Tag is the value just below the tier's first count, written with thousand
        ' separators that genCollection strips: the row labelled "Between 1,001 To 10,000" carries
        ' Tag "1,000", which is sent as 1000.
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

    Private Sub btnUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpload.Click
        Try
            ' The button stays disabled for the whole run; the Finally block re-enables it on
            ' every exit, including each Exit Sub inside the Try.
            btnUpload.Enabled = False
            ' On a mismatch both boxes are emptied so the password is typed again from scratch.
            If txtPasswordRetry.Text <> txtPassword.Text Then
                MessageBox.Show("Password In Both Boxes Are Not Same", "Incorrect Entry", MessageBoxButtons.OK)
                Me.txtPasswordRetry.Clear()
                Me.txtPassword.Clear()
                Me.txtPassword.Focus()
                Exit Sub
            End If
            If CLVar.GenTool.ValidateEmail(txtemail.Text) = False Then
                MessageBox.Show("Invalid email address", "Invalid entry")
                txtemail.Focus()
                Exit Sub
            End If
            Me.Text = "Authentication Started"
            Application.DoEvents()
            Me.Text = "Data Collection Started"
            ' These two boxes are filled before ValidateControls checks the form's controls.
            txtUniqueCode.Text = CLVar.UniqueCode
            txtToolType.Text = CLVar.GenTool.GenerateUniqueCode
            ' genCollection empties txtAmt and txtQty when any price cell is blank, so the check
            ' below stops the upload in that case.
            genCollection()
            If txtAmt.Text = "" And txtQty.Text = "" Then
                MessageBox.Show("Amount/Quantity generation was not successful", "Please try again later")
                Exit Sub
            End If
            If CLVar.GenTool.ValidateControls(Me) = False Then
                Exit Sub
            End If
            Me.Text = "Please wait while your account is registered"
            Application.DoEvents()
            Dim asmssoap As xsmsblast.mitatiasmsBlast = CLVar.GenTool.MakeSoapLink
            ' The reply is pipe-separated: current balance, package charge, balance after the
            ' charge. "0|0|0" or an empty reply is treated as a connection failure and "0|0|-0" as
            ' a details error.
            Dim ReplyInformation As String = asmssoap.getResellerBill(CLVar.UniqueCode)
            If ReplyInformation <> "0|0|0" And ReplyInformation <> "" Then
            Else
                MessageBox.Show("Internet connection failed,please connect and try again", "Internet timeout")
                Exit Sub
            End If
            If ReplyInformation = "0|0|-0" Then
                MessageBox.Show("Your details was not correct,please try again,if it continues contact admin", "data error")
                Exit Sub
            End If
            Dim ReplyDetails() As String = ReplyInformation.Split("|")
            Dim xplanamt As String
            Dim packageCharge As String
            Dim balanceAfter As String
            ' A reply with fewer than three parts cannot supply the charge and balances, so the
            ' upload stops here.
            If ReplyDetails.Length > 2 Then
                xplanamt = ReplyDetails(0)
                packageCharge = ReplyDetails(1)
                balanceAfter = ReplyDetails(2)
            Else
                MessageBox.Show("Your details was not correct,please try again,if it continues contact admin", "data error")
                Exit Sub
            End If
            ' Val reads the leading number of the text, so "1000|2000|-1000" gives -1000 and shows
            ' the insufficient-balance message, while "5000|2000|3000" gives 3000 and asks the
            ' user to confirm a charge of 2000.
            If Val(balanceAfter) < 0 Then
                MessageBox.Show("You have insufficient account balance,you will be charged " & _
                                packageCharge & " for subscribing to this package, your account balance is " & _
                                xplanamt & ", please fund your account and try again")
                Exit Sub
            Else
                If MessageBox.Show("You will be charged " & packageCharge & " for this package,your account balance after will be " & _
                                balanceAfter & ".Do you want to continue", "Choose either Yes Or No", _
                         MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
            End If
            If ResellersmsQty > CLVar.QtyLeft Then
                MessageBox.Show("You Don't Have Enough Credit For This Subscription", "Insufficient Credit", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Me.Text = "Account verification continues,please wait...."
            Application.DoEvents()


            ' The request carries every form field; the tier prices and bounds travel as the
            ' comma-joined ptamt and ptqty strings, and freshRegistration marks this as a new
            ' account.
            Dim asmsService As New xsmsblast.ResellerManagement
            asmsService.aboutusScreen = Me.txtAboutUS.Text
            asmsService.companyAddress = Me.txtCompanyAddress.Text
            asmsService.companyName = Me.txtCompName.Text
            asmsService.companywebSite = Me.txtWebsite.Text
            asmsService.emailAddress = Me.txtemail.Text
            asmsService.mobileNumber = Me.txtMobile.Text
            asmsService.paaccountName = Me.txtAccountName.Text
            asmsService.paaccountNumber = Me.txtAcountNumber.Text
            asmsService.pabankBranch = Me.txtBankBranch.Text
            asmsService.pabankName = Me.txtBankName.Text
            asmsService.pacurrencyName = Me.txtCurSymbol.Text
            asmsService.paMessage = Me.txtPayNotice.Text
            asmsService.Password = Me.txtPassword.Text
            asmsService.ptamt = Me.txtAmt.Text
            asmsService.ptqty = Me.txtQty.Text
            asmsService.resellerCode = Me.txtToolType.Text
            asmsService.splashScreen = Me.txtSplashScreen.Text
            asmsService.uniqueCode = CLVar.UniqueCode
            asmsService.webusername = Me.txtRellerusername.Text
            asmsService.freshRegistration = True
            asmsService.showResellerModule = Me.chkWebLogin.Checked
            ' The variable is replaced by the object the service returns, so the config update
            ' below stores the returned field values, not the text boxes.
            asmsService = asmssoap.NewReseller(asmsService)
            Application.DoEvents()
            ' A result of "1" or "2" leads to the config update and reset; any other result is
            ' shown as the notice text.
            Dim xReponseResult As String = CLVar.GenTool.ExtractResult(asmsService.messageReport)
            ' The download thread starts on each path that reaches here, before the result is
            ' checked.
            Dim oThread As New Thread(AddressOf CLVar.GenTool.goDownloadReseller)
            oThread.Start()
            If xReponseResult = "1" Or xReponseResult = "2" Then
                CLVar.ResellerPackage = asmsService.resellerCode
                ' Each value is passed through addbackslash as a string literal before
                ' concatenation; IsReseller stores the output of PasswordEncrypt("1"), and
                ' ShowReseller is set to 1.
                Dim adminQury As String = "Update config Set raccountName=" & CLVar.GenTool.addbackslash(asmsService.paaccountName, NorvinixFunctions.DBType.DBString, False) & _
                                            ",raccountNumber=" & CLVar.GenTool.addbackslash(asmsService.paaccountNumber, NorvinixFunctions.DBType.DBString, False) & _
                                            ",rbankBranch=" & CLVar.GenTool.addbackslash(asmsService.pabankBranch, NorvinixFunctions.DBType.DBString, False) & _
                                            ",rbankName=" & CLVar.GenTool.addbackslash(asmsService.pabankName, NorvinixFunctions.DBType.DBString, False) & _
                                            ",rMessage=" & CLVar.GenTool.addbackslash(asmsService.paMessage, NorvinixFunctions.DBType.DBString, False) & _
                                            ",rCompanyName=" & CLVar.GenTool.addbackslash(asmsService.companyName, NorvinixFunctions.DBType.DBString, False) & _
                                            ",rMobileContacts=" & CLVar.GenTool.addbackslash(asmsService.mobileNumber, NorvinixFunctions.DBType.DBString, False) & _
                                            ",rCompanyWebSite=" & CLVar.GenTool.addbackslash(asmsService.companywebSite, NorvinixFunctions.DBType.DBString, False) & _
                                            ",rCompanyAddress=" & CLVar.GenTool.addbackslash(asmsService.companyAddress, NorvinixFunctions.DBType.DBString, False) & _
                                            ",rCompanyEmail=" & CLVar.GenTool.addbackslash(asmsService.emailAddress, NorvinixFunctions.DBType.DBString, False) & _
                                            ",rqty=" & CLVar.GenTool.addbackslash(asmsService.ptqty, NorvinixFunctions.DBType.DBString, False) & _
                                            ",ramt=" & CLVar.GenTool.addbackslash(asmsService.ptamt, NorvinixFunctions.DBType.DBString, False) & _
                                            ",ShowReseller=1,IsReseller=" & CLVar.GenTool.addbackslash(CLVar.GenTool.PasswordEncrypt("1"), NorvinixFunctions.DBType.DBString, False) & ",ResellerPackage=" & CLVar.GenTool.addbackslash(CLVar.ResellerPackage, NorvinixFunctions.DBType.DBString, False)
                ' The in-memory reseller flag is set before the SQL statement runs.
                CLVar.ResellerSystem = True
                CLVar.GenTool.ExecuteSQL(adminQury)
                If xReponseResult = "1" Then
                    MessageBox.Show("Your reseller's acount was created successfully", "Success")
                Else
                    ' A result of "2" shows the result text itself, with a title asking the user
                    ' to modify the account to finish configuration.
                    MessageBox.Show(xReponseResult, "Some section failed,please modify your account to downaload for final configuration")
                End If
                CLVar.GenTool.ClearControls(Me)
                ' Column 0 range labels are blanked too, then the load routine puts the labels and
                ' Tag bounds back so the grid is ready for the next entry.
                For i As Int16 = 0 To grd.RowCount - 1
                    grd.Rows(i).Cells(0).Value = ""
                    grd.Rows(i).Cells(1).Value = ""
                Next
                NewReseller_Load(Me, EventArgs.Empty)
            Else
                MessageBox.Show(xReponseResult, "System Notice")
            End If
        Catch ex As Exception
            Me.Text = "Internet connection failed,please connect and try again"
            MessageBox.Show("Internet connection failed,please connect and try again", "Internet timeout")
        Finally
            btnUpload.Enabled = True
        End Try
    End Sub
    ''' <summary>
    ''' Builds the two comma-joined lists the service receives; commas typed inside a price are
    ''' removed so they cannot clash with the list separator, e.g. a price "1,200" is sent as 1200.
    ''' </summary>
    Private Sub genCollection()
        Dim xsAmt As String = ""
        Dim xsQty As String = ""
        ' Rows are read from last to first, so both lists run from the highest tier down. Position
        ' n in the prices pairs with position n in the bounds. Example bounds:
        ' "5000000,2000000,1000000,500000,200000,100000,50000,10000,1000,0". If one price cell is
        ' empty, this empties txtAmt and txtQty and returns.
        For i As Int16 = grd.RowCount - 1 To 0 Step -1
            If grd.Rows(i).Cells(1).Value Is Nothing OrElse grd.Rows(i).Cells(1).Value.ToString = "" Then
                MessageBox.Show("You Have Not Entered Price Per Sms For The Row Containing " & grd.Rows(i).Cells(0).Value.ToString, "Please Fill All The Fields")
                Me.txtAmt.Text = ""
                Me.txtQty.Text = ""
                Exit Sub
            End If
            ' The first value taken has no leading comma; each later value is appended after one.
            If xsAmt = "" Then
                xsQty = Replace(grd.Rows(i).Cells(0).Tag, ",", "")
                xsAmt = Replace(grd.Rows(i).Cells(1).Value, ",", "")
            Else
                xsQty = xsQty & "," & Replace(grd.Rows(i).Cells(0).Tag, ",", "")
                xsAmt = xsAmt & "," & Replace(grd.Rows(i).Cells(1).Value, ",", "")
            End If
        Next
        Me.txtAmt.Text = xsAmt
        Me.txtQty.Text = xsQty

    End Sub
    Private Sub NorvinixButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NorvinixButton3.Click
        If MessageBox.Show("Are you sure you want to clear the form", "Choose either Yes or No", _
                         MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
        Else
            CLVar.GenTool.ClearControls(Me)
            ' The upload button is made visible again after the form is cleared.
            btnUpload.Visible = True
        End If
    End Sub
    Private Sub btnSplashScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSplashScreen.Click
        ' An empty path, returned when no file is chosen, exits and leaves the current picture and
        ' Base64 text unchanged.
        xPathSS = CLVar.GenTool.getAnyFile("*.*|*.*", False, False)
        If xPathSS = "" Then Exit Sub
        Dim xfilevalue As String = ""
        Try
            ' The previous image is disposed only after the new one is assigned, so the box never
            ' holds a disposed image; Bitmap.FromFile keeps its file open until the image is
            ' disposed.
            Dim xOldImage As Image = picSplashScreen.BackgroundImage
            picSplashScreen.BackgroundImage = Bitmap.FromFile(xPathSS)
            If xOldImage IsNot Nothing Then xOldImage.Dispose()
            picSplashScreen.BackgroundImageLayout = ImageLayout.Stretch
            ' The Base64 text is kept in the text box and later sent as splashScreen; a file that
            ' is not a valid image fails in FromFile above, so this line is not reached and the
            ' old text stays.
            txtSplashScreen.Text = CLVar.GenTool.Base64Encode(xPathSS, xfilevalue)
        Catch ex As Exception
            MessageBox.Show("Invalid picture", "Please select image file")
            Exit Sub
        End Try
    End Sub
    Private Sub btnAboutUs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAboutUs.Click
        xPathAB = CLVar.GenTool.getAnyFile("*.*|*.*", False, False)
        If xPathAB = "" Then Exit Sub
        Dim xfilevalue As String = ""
        Try
            ' Same flow as the splash picture: a file that fails to load shows the message and
            ' leaves txtAboutUS as it was.
            PicAboutUS.BackgroundImage = Bitmap.FromFile(xPathAB)
            PicAboutUS.BackgroundImageLayout = ImageLayout.Stretch
            txtAboutUS.Text = CLVar.GenTool.Base64Encode(xPathAB, xfilevalue)
        Catch ex As Exception
            MessageBox.Show("Invalid picture", "Please select image file")
            Exit Sub
        End Try
    End Sub

    Private Sub picSplashScreen_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles picSplashScreen.DoubleClick
        ' With no path chosen the message appears, and the FromFile call below then throws; the
        ' empty Catch absorbs it, so no preview opens.
        If xPathSS = "" Then MessageBox.Show("Please choose your splash screen image", "Invalid image")
        Try
            ' Using disposes the image and the dialog once ShowDialog returns, which closes the
            ' image file again.
            Using xSplashScreen_temp As New Splash_Screen_temp()
                Using xImage As Image = Bitmap.FromFile(xPathSS)
                    xSplashScreen_temp.BackgroundImage = xImage
                    xSplashScreen_temp.BackgroundImageLayout = ImageLayout.Stretch
                    xSplashScreen_temp.ShowDialog()
                End Using
            End Using
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PicAboutUS_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicAboutUS.DoubleClick
        ' Same empty-path behaviour as the splash preview: the message shows and the load failure
        ' is absorbed by the Catch.
        If xPathAB = "" Then MessageBox.Show("Please choose your about us image", "Invalid image")
        Try
            Dim xAbout_temp As New AboutTheBox()
            xAbout_temp.BackgroundImage = Bitmap.FromFile(xPathAB)
            xAbout_temp.BackgroundImageLayout = ImageLayout.Stretch
            xAbout_temp.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub picSplashScreen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picSplashScreen.Click

    End Sub
End Class
