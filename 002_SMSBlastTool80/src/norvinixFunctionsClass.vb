Imports System.Data.SqlClient
Imports System.Net
Imports System.Text
Imports System.IO.Ports
Imports System.Threading
Imports System.Data.SqlServerCe

Partial Public Class NorvinixFunctions
    Public Function AuthenticateMessage(ByRef txtmobile As TextBox, _
                                           ByRef txtmsg As TextBox, ByRef txtName As TextBox, ByRef cboBlastSpeed As ComboBox, ByRef chkValidate As CheckBox, ByRef chkFormatZipCode As CheckBox) As Boolean
        Try
            txtmobile.Text = txtmobile.Text.Replace("+", "")
            If (txtmsg.Text = "") Then
                MessageBox.Show("You have not entered message body", "No message", MessageBoxButtons.OK)
                txtmsg.Focus()
                Return False
            ElseIf (txtmobile.Text = "") Then
                MessageBox.Show("You have not entered your mobile numbers", "No mobile numbers", MessageBoxButtons.OK)
                txtmobile.Focus()
                Return False
            End If
            If Microsoft.VisualBasic.Left(txtmobile.Text.Trim(), 1) = "," Then txtmobile.Text = Mid$(txtmobile.Text, 2, Len(txtmobile.Text) - 1)
            If Microsoft.VisualBasic.Left(txtmobile.Text.Trim(), 1) = "," Then txtmobile.Text = Mid$(txtmobile.Text, 2, Len(txtmobile.Text) - 1)

            If (txtName.Text = "") Then
                MessageBox.Show("You have not entered sender's name or port name", "No sender's name", MessageBoxButtons.OK)
                txtName.Focus()
                Return False
            End If
            If chkFormatZipCode.Checked Then
                txtmobile.Text = ExtractZipCode(txtmobile.Text)
            End If
            If chkValidate.Checked Then
                Dim xValidate() As String = Split(ValidateMobile(txtmobile.Text), "**||**")
                If Microsoft.VisualBasic.Left(xValidate(1).Trim(), 1) = "," Then xValidate(1) = Mid$(xValidate(1), 2, Len(xValidate(1)) - 1)
                Dim xResult() As String = xValidate(1).Split(",")
                If xResult.Length > 0 And xResult(0).Trim() <> "" Then
                    Dim xReply As DialogResult = MessageBox.Show("You have " & xResult.Length & " incorrect mobile number(s)" & vbNewLine & _
                                             "They are" & vbNewLine & _
                                             xValidate(1).ToString() & vbNewLine & _
                                          "Choose Yes to continue with your message,No to use correct ones only, Cancel to stop", _
                                          "Choose either Yes,No Or Cancel", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                    If xReply = DialogResult.Cancel Then
                        Return False
                    ElseIf xReply = DialogResult.No Then
                        txtmobile.Text = xValidate(0).ToString
                    End If
                End If
            End If


            If Not (cboBlastSpeed Is Nothing) Then
                CLVar.BlastOnce = IIf(Val(cboBlastSpeed.Text) = 0, 98, Val(cboBlastSpeed.Text))
            End If
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function What2DoWithNos(ByRef nos As TextBox, ByVal Tvalue As Boolean, ByRef txtmobile As TextBox) As String
        Try
            Dim LastNumber As String = ""
            Dim QtyMobile() As String
            Dim i As Long, j, k As Long

            If Val(nos.Text) = 0 Then
                MessageBox.Show("You have not entered quantity of mobile number you want to extract from the list", "Enter Number")
                nos.Focus()
                Return ""
            ElseIf Trim(txtmobile.Text) = "" Then
                MessageBox.Show("You have not entered quantity of mobile number", "Enter Number")
                txtmobile.Focus()
                Return ""
            End If
            QtyMobile = txtmobile.Text.Split(",")
            If Val(nos.Text) > QtyMobile.Length Then
                MessageBox.Show("Quantity you entered is more than mobile numbers you have", "You can't continue")
                nos.Clear()
                nos.Focus()
                Return ""
            ElseIf MessageBox.Show("Are you sure you want to continue", "Choose either Yes or No", MessageBoxButtons.YesNo) = DialogResult.No Then
                Return ""
            End If


            Dim xsMobile As String = ""
            LastNumber = txtmobile.Text


            If Tvalue = True Then
                For i = 0 To Val(nos.Text) - 1
                    If xsMobile = "" Then
                        xsMobile = QtyMobile(i)
                    Else
                        xsMobile &= "," & QtyMobile(i)
                    End If
                    Application.DoEvents()
                Next
            Else

                j = 0
                For k = QtyMobile.Length - 1 To 0 Step -1

                    If j = Val(nos.Text) Then
                        Exit For
                    End If
                    If xsMobile = "" Then
                        xsMobile = QtyMobile(k)
                    Else
                        xsMobile &= "," & QtyMobile(k)
                    End If
                    Application.DoEvents()
                    j += 1

                Next
            End If
            txtmobile.Text = xsMobile
            MessageBox.Show("Extracted successfuly", "Success")
            Return LastNumber
        Catch ex As Exception
            GrabError(ex.Message, "What2DoWithNos")
            MessageBox.Show("Error occured,please try again", "Error!")
            Return ""
        End Try
    End Function
    Private Function MobileSMS(ByVal LocalMobileNumbers As String) As ArrayList
        Dim Listcontact As String() = LocalMobileNumbers.Split(",")

        Dim MyArray As New ArrayList
        Dim structurer As String = ""
        Dim cnt As Integer = 1
        For i = 0 To Listcontact.Length - 1
            If i = Listcontact.Length - 1 Then
                structurer &= Listcontact(i).ToString
            Else
                If cnt >= CLVar.BlastOnce Then
                    structurer &= Listcontact(i).ToString
                Else
                    structurer &= Listcontact(i).ToString & ","
                End If
            End If


            If cnt >= CLVar.BlastOnce Then
                MyArray.Add(structurer)
                cnt = 0
                structurer = ""
            End If
            cnt += 1
        Next
        If structurer <> "" Then MyArray.Add(structurer)
        Return MyArray
    End Function

    Public Function GoSendBulkSMS(ByVal RoutseSMSLink As String, ByVal MsgSysID As Long, ByVal MsgAttempt As Integer) As Boolean
        Dim ChkPath2BasePath As String = ""
        Application.DoEvents()
        Dim xMsgStat As String = NorvinixWebClient.StringFromURL(RoutseSMSLink)
        Dim checkgo() As String = Split(xMsgStat, "|")
        If checkgo.Length >= 1 AndAlso Microsoft.VisualBasic.Left(checkgo(0), 4) = "1701" Then
        Else
            RefundMoney(CLVar.DeductSentSMS, CLVar.UniqueCode, CLVar.WebUserName, CLVar.WebPassword)
            CLVar.QtyLeft += CLVar.DeductSentSMS
            If MsgAttempt > 20 Then
                ChkPath2BasePath = "Update Draft SET Status='fail' where sysID=" & MsgSysID
                ExecuteSQL(ChkPath2BasePath)
            End If

            Return False
        End If
        ChkPath2BasePath = "Update Draft SET Status='success' where sysID=" & MsgSysID
        ExecuteSQL(ChkPath2BasePath)
        Return True
    End Function
    Public Function BringLinkTogether(ByVal Msg As String, ByVal Mobile As String, ByVal Senders As String, Optional ByVal msgstatus As String = "") As String
        BringLinkTogether = ""
        Dim PathBlast() As String = Split(CLVar.BlastCPath, "|||=||???")
        Dim PathName() As String = {Msg, Mobile, Senders}
        Dim i As Integer
        For i = 0 To PathBlast.Length - 1
            If i < PathName.Length Then
                If msgstatus.ToLower() = "flash" Then
                    BringLinkTogether &= Replace(PathBlast(i), "&type=0&", "&type=1&") & PathName(i)
                Else
                    BringLinkTogether &= PathBlast(i) & PathName(i)
                End If
            Else
                If msgstatus.ToLower() = "flash" Then
                    BringLinkTogether &= Replace(PathBlast(i), "&type=0&", "&type=1&")
                Else
                    BringLinkTogether &= PathBlast(i)
                End If
            End If
        Next
        Return BringLinkTogether
    End Function
    Function GetSource(ByVal webAddress As String, Optional ByRef Status As Boolean = False) As String
        'What Web address do You want to read ?
        Dim ObjContent As New System.Text.StringBuilder("")
        Try
            Dim ObjWReq As System.Net.WebRequest
            Dim ObjWResp As System.Net.WebResponse
            Dim ObjStream As System.IO.StreamReader
            ObjWReq = System.Net.WebRequest.Create(webAddress) 'Initialize a Web Request....
            ObjWReq.ContentType = "application/x-www-form-urlencoded"
            ObjWResp = ObjWReq.GetResponse() 'Request the Web Resonce to Connect and acquire the Source of the Web Address.....
            Using ObjWResp
                ObjStream = New System.IO.StreamReader(ObjWResp.GetResponseStream, System.Text.Encoding.ASCII) 'return the source of the webpage into a Stream
                Using ObjStream
                    System.Threading.Thread.Sleep(2000)
                    Status = True
                    Return ObjStream.ReadToEnd()
                End Using
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Status = False
            Return ""
        End Try
    End Function
    Public Function GetMobile(ByVal UCode As String, ByVal Lenght As Short) As String
        Try
            Dim TmpLen As String = "", TmpRnd As String = "", RR As String = ""
            Dim rmod As Integer = 1
            Dim lenz As Short = Lenght - UCode.Length
            For rmod = 1 To lenz
                TmpLen &= "9"
                TmpRnd &= "0"
            Next
            RR = CStr(Int(Rnd() * Val(TmpLen)))
            RR = Format(Val(RR), TmpRnd)
            RR = UCode.Trim & RR.Trim
            RR = Microsoft.VisualBasic.Left(RR, Lenght)
            Return RR
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ' This function allows you to deduct a fixed number of sms sent,
    'This is used for your balance when sending directly from the software
    Public Sub ClearAfterDirectsms()
        Try
            Dim xText As String = ""
            Dim SMSBal As String = JustAValue("Select QtyBase from config")
            SMSBal = PasswordDecrypt(SMSBal)
            Dim TotalSend As Integer = Val(SMSBal)
            If TotalSend >= 1000 Then
                TotalSend += 20
            End If

            If Val(SMSBal) > 0 Then
                xText = "smsdirectblastminus.php?GodRules=GodGoverns&ActionType=Is54 vs 15-17&UniqueCode=" & CLVar.UniqueCode & _
                      "&password=" & CLVar.WebPassword & _
                      "&username=" & CLVar.WebUserName & _
                      "&smsno=" & Math.Abs(TotalSend)
                Dim xResult As String
                xResult = NorvinixWebClient.StringFromURL(CLVar.ConnectionPathWeb & xText)
                Dim ResultSplitter As String() = Split(xResult, "++++")
                If ResultSplitter.Length > 1 AndAlso ResultSplitter(1) = "success" Then
                    SMSBal = JustAValue("Select QtyBase from config")
                    TotalSend = Val(PasswordDecrypt(SMSBal)) - TotalSend
                    If TotalSend < 0 Then
                        TotalSend = 0
                    End If
                    SMSBal = PasswordEncrypt(TotalSend.ToString())
                    ExecuteSQL("Update config SET QtyBase='" & SMSBal & "'")
                End If
            End If

        Catch ex As Exception
            GrabError(ex.Message, "ClearAfterDirectsms")
        End Try
    End Sub

    Public Sub StartSMSBlast(ByVal gTransCode As String, Optional ByVal isDirect As Boolean = True)
        Dim frmdirectsms As New StartDirectBlast
        frmdirectsms.xgTransCode = gTransCode
        frmdirectsms.isSMSDirect = isDirect
        frmdirectsms.MdiParent = frmGlobalSMSCenter
        frmdirectsms.Show()
    End Sub

    Public Function BuildPendingBlast(ByVal Mobile As String, ByVal Message As String, ByVal sendername As String, ByVal BlastOnce As Integer, ByVal msgtype As String, ByVal portName As String, ByVal xReportLocation As String) As String
        Dim TransID As String = GenerateRNDCode(True, True) & GenerateUID() & GenerateUniqueCode()
        Dim Mobile4Blast As ArrayList = MobileSMS(Mobile)
        Dim xDrftUiD As String
        For i = 0 To (Mobile4Blast.Count - 1)
            xDrftUiD = GenerateRNDCode(True, True) & GenerateUniqueCode() & GenerateUID()
            GoSaveDraftMsg(Message, CStr(Mobile4Blast(i)), sendername, "pending", xDrftUiD, portName, msgtype, TransID, xReportLocation)
        Next
        Return TransID
    End Function
    Public Function MobileSMS(ByVal LocalMobileNumbers As String, ByVal BlastOnceA As Integer) As ArrayList
        Dim Listcontact As String() = LocalMobileNumbers.Split(",")

        Dim MyArray As New ArrayList
        Dim structurer As String = ""
        Dim cnt As Integer = 1
        For i = 0 To Listcontact.Length - 1
            If i = Listcontact.Length - 1 Then
                structurer &= Listcontact(i).ToString
            Else
                If cnt >= BlastOnceA Then
                    structurer &= Listcontact(i).ToString
                Else
                    structurer &= Listcontact(i).ToString & ","
                End If
            End If


            If cnt >= BlastOnceA Then
                MyArray.Add(structurer)
                cnt = 0
                structurer = ""
            End If
            cnt += 1
        Next
        If structurer <> "" Then MyArray.Add(structurer)
        Return MyArray
    End Function

#Region "Norvinix Web Get SMS Tool"



#End Region

    Public Sub getSMSBalanceExtra(ByVal CtlToDisplay As Control, ByRef btnLogin As Control)
        Try
            balanceControl = CtlToDisplay
            balancebtn = btnLogin
            If (Not balancebtn Is Nothing) Then balancebtn.Enabled = False
            smsControlTool.uniqueCode = CLVar.UniqueCode
            smsControlTool.username = CLVar.WebUserName
            smsControlTool.Password = CLVar.WebPassword


            smsControlTool.tdGetBalanceExtra()
        Catch ex As Exception


        End Try
    End Sub

    Public Sub getSMSBalance(ByVal CtlToDisplay As Control, ByRef btnLogin As Control)
        Try
            balanceControl = CtlToDisplay
            balancebtn = btnLogin
            If (Not balancebtn Is Nothing) Then balancebtn.Enabled = False
            smsControlTool.uniqueCode = CLVar.UniqueCode
            smsControlTool.username = CLVar.WebUserName
            smsControlTool.Password = CLVar.WebPassword


            smsControlTool.tdGetBalance()
        Catch ex As Exception


        End Try
    End Sub

    Private Sub smsControlTool_msgBalanceResponse(ByVal XBalResp As xsmsblast.BalanceResponse) Handles smsControlTool.eventMsgBalanceResponse
        Dim BalResp As xsmsblast.BalanceResponse
        Dim xUpdateQty As String
        Try

            BalResp = XBalResp
            xUpdateQty = ""

            If (BalResp Is Nothing) Then Return

            If BalResp.responseStatus Then
                CLVar.GlobalDisplayMsg = BalResp.displayMessage
                CLVar.QtyLeft = BalResp.creditBalance
                CLVar.ShowReseller = BalResp.showReseller

                CLVar.ServiceType = BalResp.registeredVersion
                xUpdateQty = "Update config set ServiceType='" & PasswordEncrypt(CInt(BalResp.registeredVersion), True) & _
                                "',DisplayMsg='" & Replace(CLVar.GlobalDisplayMsg, "'", "''") & "',freeze='" & PasswordEncrypt(CInt(BalResp.freezeBundle), True) & "',IsReseller='" & _
                                PasswordEncrypt(CInt(BalResp.reseller)) & "'"
                ExecuteSQL(xUpdateQty)
                Dim xShowBal As String = ExtractResult(BalResp.BalanceMessage)

                If Not balanceControl Is Nothing Then
                    If Not xShowBal = "" Then
                        balanceControl.Text = xShowBal
                    Else
                        balanceControl.Text = "Connection failed"
                    End If
                End If

                If Not Trim(BalResp.MessageAlert) = "" Then
                    MessageBox.Show(BalResp.MessageAlert, "Server Returns")
                End If
            Else
                balanceControl.Text = "Connection failure"
            End If
        Catch ex As Exception

        Finally
            Try
                If Not balancebtn Is Nothing Then balancebtn.Enabled = True
                If XBalResp Is Nothing Then balanceControl.Text = "Connection failure"
            Catch ex As Exception

            End Try
        End Try
    End Sub
End Class
