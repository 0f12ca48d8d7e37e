''' <summary>
''' Utilities form that lets the user empty, upload to, download from and compare against a database
''' held on a web service. The connect buttons contact no server: they only show a warning in a
''' label and enable the buttons for the next step. The action buttons get a SOAP client from
''' CLVar.GenTool.MakeSoapLink and send CLVar.UniqueCode. Some of them also send an SQL string
''' placed after the encrypted machine name and a "|||" separator. State is shared through CLVar,
''' and lblMsgEmpty and lblMsgUpload hold warnings, results and expiry details; the local
''' uploadtable is counted before an upload and can be cleared from its own button.
''' </summary>
Public Class X_Utilities
    ''' <summary>
    ''' Set in X_Utilities_Shown to the StaffNames value of the applicationusers row whose sysID
    ''' matches CLVar.UserID.
    ''' </summary>
    Dim CN As String = ""
    Dim Wastecode As String = ""
    Private Sub btnConnectEmpty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnectEmpty.Click
        ' Only this fixed code value is refused; any other CLVar.UniqueCode goes straight to
        ' goConnect, which enables btnEmpty.
        If CLVar.UniqueCode = "111111111111" Then
            MessageBox.Show("This service is not available on General Version,please register and continue", "Access denied", MessageBoxButtons.OK)
        Else
            goConnect(Me.lblMsgEmpty, Me.btnEmpty)
        End If
    End Sub

    Private Sub X_Utilities_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Runs on Shown, so the lookup happens after the form first appears; the user ID is
        ' appended directly into the SQL text.
        CN = CLVar.GenTool.SingleValue("Select StaffNames from applicationusers where sysID=" & CLVar.UserID.ToString)

    End Sub
    Private Sub btnEmpty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmpty.Click
        Try
            ' The confirmation comes before the registration check, so answering No returns
            ' without calling GenTool.
            If MessageBox.Show("Are you sure you want to conitnue", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            If CLVar.GenTool.CheckIsRegistered() = False Then
                MessageBox.Show("You have not registered for this aspect of the tool, please contact the vendor", "component not registered")
                Exit Sub
            End If
            ' Builds a grouped select of client and contact columns joined on UniqueCode, filtered
            ' by resellerNo. Val turns a non-numeric CLVar.ResellerPackage into 0, and "12abc"
            ' into 12.
            Dim ST As String = "select clienthistory.UniqueCode,CompanyName,webUsername as UserName,CompanyAddress,ContactPerson," & _
            "contactEmail as Email,contactPhone as Mobile,contactReligion as Religion,contactCountry as Country,smsQty as Credit" & _
            " from clienthistory,clientsubhistory where clienthistory.UniqueCode=clientsubhistory.UniqueCode AND resellerNo=" & Val(CLVar.ResellerPackage) & _
            " group by clientsubhistory.UniqueCode"
            Dim sms As xsmsblast.mitatiasmsBlast = CLVar.GenTool.MakeSoapLink
            ' Only a True reply counts as success. An exception anywhere from MakeSoapLink onward
            ' lands in the Catch, which shows the connection-failed message and leaves the label
            ' as it was.
            If sms.SetAddressHistory(CLVar.UniqueCode, CLVar.cUniqueCode, CLVar.GenTool.EncryptSQL(My.Computer.Name) & "|||" & ST, My.Computer.Name) = True Then
                CLVar.GenTool.CreateAuditHistory("Network database emptied")
                MessageBox.Show("Database was emptied successfully", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
                lblMsgEmpty.Text = "Successful"
                lblMsgEmpty.ForeColor = Color.Black
                CLVar.GenTool.CreateAuditHistory("Emptied DB Net backup")
            Else
                MessageBox.Show("Process was terminated", "failed", MessageBoxButtons.OK, MessageBoxIcon.Information)
                lblMsgEmpty.Text = "failed"
                lblMsgEmpty.ForeColor = Color.Red
            End If
        Catch ex As Exception
            MessageBox.Show("Connection to server failed", "failed", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    ''' <summary>
    ''' Catches and ignores any exception. The optional second button lets the upload path enable
    ''' btnCompare as well as btnUploadNow.
    ''' </summary>
    Private Sub goConnect(ByVal lblMsg As Label, ByVal btntoEnable As Button, Optional ByVal btnToEnable1 As Button = Nothing)
        Try
            lblMsg.ForeColor = Color.Red
            lblMsg.Text = "Connection to the SMS Blast Tool 8 Database was successfull." & vbNewLine & _
                          "You are hereby warned to exact much care when emptying or overriding your existing database." & _
                          vbNewLine & "Do you still want to continue? Then click the Next Button"
            btntoEnable.Enabled = True
            If btnToEnable1 IsNot Nothing Then
                btnToEnable1.Enabled = True
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnConnectUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnectUpload.Click
        If CLVar.UniqueCode = "111111111111" Then
            MessageBox.Show("This service is not available on General Version,please register and continue", "Access denied", MessageBoxButtons.OK)
        Else
            goConnect(Me.lblMsgUpload, Me.btnUploadNow, Me.btnCompare)
        End If
    End Sub
    Private Sub btnUploadNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUploadNow.Click
        Try
            Try
                ' The button stays disabled for the whole request. The outer Finally runs even on
                ' the Exit Sub paths below, so it always re-enables the button and resets the
                ' title.
                Me.btnUploadNow.Enabled = False
                Me.Text = "Please wait while your system connects to server..."
                Dim SMS As xsmsblast.mitatiasmsBlast = CLVar.GenTool.MakeSoapLink
                Dim res As String = SMS.check4dbNetRight(CLVar.UniqueCode)
                ' The reply is split on "|". Index 1 must be "1" for the record to be found, index
                ' 4 decides whether a subscription is offered, and index 3 is the price. For
                ' example, "0|1|x|250|0" offers a subscription costing 250. A reply with fewer
                ' than five parts throws and ends in the network-error message.
                Dim info() As String = Split(res, "|")
                If info(1) <> "1" Then
                    MessageBox.Show("Your record was NOT found,please try again should incase you dont have internet,connect before trying again", "Connection error")
                    Exit Sub
                End If
                If info(4) <> "1" Then
                    If MessageBox.Show("You have not registered for this service,it will cost you " & Val(info(3)) & ",Do you want to subscribe for this service now", "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                        Exit Sub
                    Else
                        Dim cmd As String = "Select * from reportcode"
                        ' Sends a fixed select on reportcode in the same encrypted-name "|||"
                        ' format. The flow continues only when ExtractResult yields "1"; any other
                        ' text is shown and the upload stops.
                        res = SMS.grantDBNetRight(CLVar.UniqueCode, CLVar.GenTool.EncryptSQL(My.Computer.Name) & "|||" & cmd, My.Computer.Name)
                        res = CLVar.GenTool.ExtractResult(res)
                        If res = "1" Then
                            MessageBox.Show("Your subscription was successful, you may now continue", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Else
                            MessageBox.Show(res, "Notification", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Exit Sub
                        End If
                    End If
                End If

                If MessageBox.Show("Are you sure you want to upload your data record to the net", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
                ' If the count cannot be converted by CLng, it throws and ends in the
                ' network-error message.
                Dim cnt As Long = CLng(CLVar.GenTool.SingleValue("Select count(sysID) from uploadtable"))

                If cnt > 0 Then
                    ' Yes keeps the existing uploadtable rows with ProcessPrepare(False). No, or
                    ' an empty table, calls ProcessPrepare(True), which the prompt describes as a
                    ' fresh upload.
                    If MessageBox.Show("You have " & cnt.ToString & " records not uploaded yet,do you want to continue the upload", "Choose either No for fresh upload or Yes to continue with the existing record(s)", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        ProcessPrepare(False)
                    Else
                        ProcessPrepare(True)
                    End If

                Else
                    ProcessPrepare(True)
                End If

                ' Reached only when ProcessPrepare returns without throwing; the early exits leave
                ' the label unchanged.
                Me.lblMsgUpload.Text = "Successful"

            Catch ex As Exception
                MessageBox.Show("Network error please try again", "Connetion time out")
                ' The form title passed here is still the wait message set at the start of the
                ' request.
                CLVar.GrabError(ex.Message, Me.Text)
            End Try

        Finally
            Me.Text = "Connection closed"
            Me.btnUploadNow.Enabled = True
        End Try
    End Sub
    Private Sub NorvinixButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NorvinixButton2.Click
        Try
            ' Uses the same fixed-code check as the connect buttons. Otherwise a new DbNetDownload
            ' window opens without an MDI parent.
            If CLVar.UniqueCode = "111111111111" Then
                MessageBox.Show("This service is not available on General Version,please register and continue", "Access denied", MessageBoxButtons.OK)
                Exit Sub
            End If

            Dim cc As New DbNetDownload
            cc.Show()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnEmptyProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmptyProcess.Click
        ' Two separate confirmations are required before every uploadtable row is deleted and an
        ' audit entry is written.
        If MessageBox.Show("Are you sure you want to empty upload log", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        Else
            If MessageBox.Show("are you really sure you want to empty upload log", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            CLVar.GenTool.ExecuteSQL("delete * from uploadtable")
            CLVar.GenTool.CreateAuditHistory("Cleared uplaod log")
            MessageBox.Show("Cleared successfully", "Ok")
        End If

    End Sub
    Private Sub btnToolExpiry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToolExpiry.Click
        Try
            ' The datediff of expiryDate and dateStarted becomes the Expiry Day figure, so an
            ' expiry 30 days after the start shows 30. The unique code goes through addbackslash
            ' as a string value.
            Dim res As String = "select dateStarted,renewedDate,expiryDate,datediff(expiryDate,dateStarted) " & _
                "as expiryDay from clienthistory where uniqueCode=" & CLVar.GenTool.addbackslash(CLVar.UniqueCode, NorvinixFunctions.DBType.DBString, False)
            Dim sms As xsmsblast.mitatiasmsBlast = CLVar.GenTool.MakeSoapLink
            Dim ds As DataSet = sms.getDataSet(CLVar.UniqueCode, CLVar.GenTool.EncryptSQL(My.Computer.Name) & "|||" & res, My.Computer.Name)
            ' Only the first row is read. A Nothing dataset or an empty table resets both labels
            ' to a black "Message"; a dataset without tables throws and is caught with no message.
            If ds IsNot Nothing AndAlso ds.Tables(0).Rows.Count > 0 Then
                Dim dr As DataRow = ds.Tables(0).Rows(0)
                Me.lblMsgEmpty.ForeColor = Color.Red
                Me.lblMsgEmpty.Text = "Date Registered: " & dr(0) & vbNewLine & "Renewal Date: " & dr(1) & vbNewLine & _
                "Expiry Date: " & dr(2) & vbNewLine & "Expiry Day: " & dr(3) & " day(s)"
                dr = Nothing
                Me.lblMsgUpload.ForeColor = Color.Red
                ' Both labels end up showing the same expiry text.
                Me.lblMsgUpload.Text = Me.lblMsgEmpty.Text
                CLVar.GenTool.CreateAuditHistory("Viewed Expiry Information")
            Else
                MessageBox.Show("Operation was not successful", "Please try again", MessageBoxButtons.OK)
                lblMsgEmpty.Text = "Message"
                lblMsgEmpty.ForeColor = Color.Black
                lblMsgUpload.Text = "Message"
                lblMsgUpload.ForeColor = Color.Black
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnCompare_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompare.Click
        Try
            Dim KK As New CompareDatabase
            ' Opened as an MDI child of MoreVariables.frmGlobalSMSCenter, unlike the DbNetDownload
            ' window.
            KK.MdiParent = MoreVariables.frmGlobalSMSCenter
            KK.Show()

        Catch ex As Exception

        End Try
    End Sub

End Class
