Option Strict Off
Option Explicit On
Imports System.io
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.ServiceProcess
Imports System.Data.SqlServerCe
Partial Public Class NorvinixFunctions

#Region "Variables"
#End Region

#Region "Initialization/Norvinix Environment functions"

    Friend Sub SetSystemStaticData()
        Dim rd As DataSet = New DataSet
        rd = DataSetData("Select UniqueCode,cUniqueCode,WebPassword, WebUserName , SenderName,FixIt,ServiceType, Birthday,AutoRemember,VersionNumber,ZipCode,BlastOnce, MobileMaxDigit,AbnormalMobileDigit,rMobileContacts,rCompanyName,rCompanyEmail,AutomAticUpload, rCompanyWebSite,ResellerPackage,FetchTaskSecond,FetchSchedule,FTPLANAddress, FTPLANUsername,  FTPLANPassword, SMTPAddress, SMTPUsername,IsRWantRInterface,  SMTPPassword, AutoBackUpFreqHour, AutoBackup, BackupFolder, SMTPEmail,MailRetryTime,AutoGrantAccess,RegisteredCompanyName, BackUpWeekday,IsReseller,enableTwowaymessaging,enableSMSMessage,ShowReseller from config")
        If Not rd Is Nothing AndAlso rd.Tables(0).Rows.Count > 0 Then
            With rd.Tables(0).Rows(0)
                CLVar.UniqueCode = .Item("UniqueCode").ToString
                CLVar.cUniqueCode = .Item("cUniqueCode").ToString
                CLVar.WebPassword = PasswordDecrypt(.Item("WebPassword").ToString, True)
                CLVar.WebUserName = .Item("WebUserName").ToString
                CLVar.SendersName = .Item("SenderName").ToString
                CLVar.FixIt = IIf(Val(.Item("FixIt").ToString) = 1, True, False)
                CLVar.ServiceType = Val(PasswordDecrypt(.Item("ServiceType").ToString, True))
                CLVar.AlertOnBirthDay = IIf(Val(.Item("Birthday").ToString) = 1, True, False)
                CLVar.RememberPassword = IIf(Val(.Item("AutoRemember").ToString) = 1, True, False)
                CLVar.IsRWantRInterface = IIf(Val(.Item("IsRWantRInterface").ToString) = 1, True, False)
                CLVar.BlastVersion = Val(.Item("VersionNumber").ToString)
                CLVar.ZipCodeName = .Item("ZipCode").ToString
                CLVar.BlastOnce = .Item("BlastOnce").ToString
                CLVar.MobileMaxDigit = .Item("MobileMaxDigit").ToString
                CLVar.AbnormalMobileDigit = .Item("AbnormalMobileDigit").ToString
                CLVar.rMobileContacts = .Item("rMobileContacts").ToString
                CLVar.rCompanyName = .Item("rCompanyName").ToString
                CLVar.rCompanyEmail = .Item("rCompanyEmail").ToString
                CLVar.AutomAticUpload = IIf(Val(.Item("AutomAticUpload").ToString) = 1, True, False)
                CLVar.rCompanyWebSite = .Item("rCompanyWebSite").ToString
                CLVar.ResellerPackage = Val(.Item("ResellerPackage").ToString)
                CLVar.FetchTaskSecond = Val(.Item("FetchTaskSecond").ToString)
                CLVar.FetchSchedule = Val(.Item("FetchSchedule").ToString)
                CLVar.RegisteredCompanyName = .Item("RegisteredCompanyName").ToString

                CLVar.FTPLANAddress = .Item("FTPLANAddress").ToString
                CLVar.FTPLANUsername = .Item("FTPLANUsername").ToString
                CLVar.FTPLANPassword = .Item("FTPLANPassword").ToString
                CLVar.SMTPAddress = .Item("SMTPAddress").ToString
                CLVar.SMTPUsername = .Item("SMTPUsername").ToString
                CLVar.SMTPPassword = .Item("SMTPPassword").ToString
                CLVar.SMTPEmail = .Item("SMTPEmail").ToString
                CLVar.AutoBackUpFreqHour = Val(.Item("AutoBackUpFreqHour").ToString)
                CLVar.AutoBackup = IIf(Val(.Item("AutoBackup").ToString) = 0, False, True)
                CLVar.BackupFolderPaths = Split(.Item("BackupFolder").ToString, vbCrLf)
                CLVar.MailRetryTime = Val(.Item("MailRetryTime").ToString)
                CLVar.AutoGrantAccess = IIf(Val(.Item("AutoGrantAccess")) = 1, True, False)
                CLVar.BackUpWeekday = Val(.Item("BackUpWeekday").ToString)
                CLVar.ResellerSystem = IIf(Val(PasswordDecrypt(.Item("IsReseller").ToString)) = 1, True, False)

                CLVar.enableTwowaymessaging = IIf(Val(.Item("enableTwowaymessaging").ToString) = 0, False, True)
                CLVar.enableSMSMessage = IIf(Val(.Item("enableSMSMessage").ToString) = 0, False, True)
                CLVar.ShowReseller = IIf(Val(.Item("ShowReseller").ToString) = 0, False, True)

            End With
            CLVar.emailBlastSupport = Val(SingleValue("Select emailBlastSupport from config")) <> 0
            CLVar.emailReadSupport = Val(SingleValue("Select emailReadSupport from config")) <> 0
        End If
    End Sub
#End Region

#Region "Registration Underlying Functions"
    '    Registration Information 
    Public Function getRegistrationInfo() As String
        Dim strAnswer As String
        strAnswer = SingleValue("Select smsParty from config")
        strAnswer = DecryptSQL(strAnswer)
        Select Case strAnswer
            Case "nograceperiod"
                Return "Software Expired"
            Case "registered"
                Return "Registered Copy"
            Case Else
                Return "Evaluation Copy"

        End Select
    End Function


#End Region

#Region "SystemSetup"
    Public Sub SetSYSCaption()
        Try
            If CLVar.UniqueCode = "111111111111" Then

                frmGlobalSMSCenter.Text = "SMS Blast Tool 8.0->>" & "General Version"
                CLVar.ToolVersionType = CLVar.GeneralToolVersionType.GeneralVersion
            ElseIf CLVar.ServiceType = 1 Then
                frmGlobalSMSCenter.Text = "SMS Blast Tool 8.0->>" & "Standard Version"
                CLVar.ToolVersionType = CLVar.GeneralToolVersionType.StandardVersion
            ElseIf CLVar.ServiceType = 2 Then
                frmGlobalSMSCenter.Text = "SMS Blast Tool 8.0->>" & "Enterprise Version"
                CLVar.ToolVersionType = CLVar.GeneralToolVersionType.EnterpriseVersion
            ElseIf CLVar.ServiceType = 3 Then
                frmGlobalSMSCenter.Text = "SMS Blast Tool 8.0->>" & "Premium Version"
                CLVar.ToolVersionType = CLVar.GeneralToolVersionType.PremiumVersion

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub FinalizeSystemSetup()
        SetSYSCaption()
        With frmGlobalSMSCenter
            .mnuScheduleMSG.Visible = CLVar.SMSRight And (CLVar.ToolVersionType = CLVar.GeneralToolVersionType.PremiumVersion Or CLVar.ToolVersionType = CLVar.GeneralToolVersionType.EnterpriseVersion)
            .mnuMobileGenerator.Visible = CLVar.SMSRight And (CLVar.ToolVersionType = CLVar.GeneralToolVersionType.PremiumVersion Or CLVar.ToolVersionType = CLVar.GeneralToolVersionType.EnterpriseVersion)
            .mnuHomeWebSecurity.Visible = CLVar.UniqueCode <> "111111111111" And CLVar.SystemConfigRight
            .mnuRegister.Visible = CLVar.UniqueCode = "111111111111"
            .mnuHomeSysSetup.Visible = CLVar.SystemConfigRight
            .mnuHomeSysSecurityGroup.Visible = CLVar.SystemConfigRight
            .mnuHomeAuditTrial.Visible = CLVar.AuditRight
            .mnuHomeArchiveMsg.Visible = CLVar.SystemConfigRight
            .mnuHomeBackup.Visible = CLVar.SystemConfigRight
            .mnuAccountDetails.Visible = CLVar.SystemConfigRight
            .mnuHomeSetupGSMModemPorts.Visible = CLVar.SystemConfigRight And CLVar.ToolVersionType = CLVar.GeneralToolVersionType.PremiumVersion
            .mnuHomeCodeSetup.Visible = CLVar.CodeConfigRight And CLVar.ToolVersionType = CLVar.GeneralToolVersionType.PremiumVersion
            .mnuHomeEnableCode.Visible = CLVar.CodeConfigRight And CLVar.ToolVersionType = CLVar.GeneralToolVersionType.PremiumVersion

            .mnuMessageBlaster.Visible = CLVar.EmailRight Or CLVar.SMSRight
            .mnnuBulkSMS.Visible = CLVar.SMSRight
            .mnuSingleSMS.Visible = CLVar.SMSRight
            .mnubarBulkSMS.Visible = CLVar.SMSRight
            .mnuBarSingleSMS.Visible = CLVar.SMSRight
            .mnuSendRechargeCard.Visible = CLVar.SMSRight
            .barBulksmsSeperator.Visible = CLVar.SMSRight
            .barsinglesmsSeperator.Visible = CLVar.SMSRight
            .mnuScheduleMSG.Visible = CLVar.SMSRight And (CLVar.ToolVersionType = CLVar.GeneralToolVersionType.PremiumVersion Or CLVar.ToolVersionType = CLVar.GeneralToolVersionType.EnterpriseVersion)
            .mnuMessageBlasterSMSViaGSMModem.Visible = CLVar.SMSRight And CLVar.ToolVersionType = CLVar.GeneralToolVersionType.PremiumVersion
            .mnuMsgReport.Visible = CLVar.SMSRight
            .mnuMsgBlastEmail.Visible = CLVar.EmailRight And CLVar.ToolVersionType = CLVar.GeneralToolVersionType.PremiumVersion
            .BarSMSMessageReport.Visible = CLVar.SMSRight
            .mnuMobileGenerator.Visible = CLVar.MobileGenRight And (CLVar.ToolVersionType = CLVar.GeneralToolVersionType.PremiumVersion Or CLVar.ToolVersionType = CLVar.GeneralToolVersionType.EnterpriseVersion)
            .mnuMobileDIsplayer.Visible = CLVar.MobileGenRight And (CLVar.ToolVersionType = CLVar.GeneralToolVersionType.PremiumVersion Or CLVar.ToolVersionType = CLVar.GeneralToolVersionType.EnterpriseVersion)
            .mnuReport.Visible = CLVar.ReportRight

            .mnuReportOpinionPoll.Visible = CLVar.OpinionPollRight And CLVar.ToolVersionType = CLVar.GeneralToolVersionType.PremiumVersion

            .mnubarOpinionPoll.Visible = CLVar.OpinionPollRight And CLVar.ToolVersionType = CLVar.GeneralToolVersionType.PremiumVersion
            .barOpinionSeperator.Visible = CLVar.OpinionPollRight And CLVar.ToolVersionType = CLVar.GeneralToolVersionType.PremiumVersion
            .mnuReportComplaint.Visible = CLVar.ComplaintRight And CLVar.ToolVersionType = CLVar.GeneralToolVersionType.PremiumVersion
            .mnuReportInboundmsg.Visible = CLVar.RegisterRight And CLVar.ToolVersionType = CLVar.GeneralToolVersionType.PremiumVersion
            .mnuReportRegister.Visible = CLVar.RegisterRight And CLVar.ToolVersionType = CLVar.GeneralToolVersionType.PremiumVersion
            .ToolStripMenuItem6.Visible = CLVar.ToolVersionType = CLVar.GeneralToolVersionType.PremiumVersion
            .StriplblDisplayCompanyName.ForeColor = Color.White
            .StriplblDisplayCompanyName.Text = CLVar._RegitsrationInfo & " Of X SMS BLAST TOOL 8 ::: To ::: " & CLVar.RegisteredCompanyName
            .ToolCurrentUser.Text = "                Current User ::: " & CLVar.StaffNameFull & "                "
            CLVar.ConnectionPathWeb = MakeLink()
        End With
    End Sub
#End Region

#Region "Delayed SMS"


    Public Function PreparePendingMSG(ByVal Mmessage As String, ByVal Mmobile As String, ByVal SenderNameTemp As String, ByVal ReportLoc As String, ByVal StatusMsg As String, Optional ByVal sDate As String = "", Optional ByVal sTime As String = "", Optional ByVal portName As String = "") As Boolean
        Try
            If sDate = "" Then
                sDate = "'" & Format(Now.Date, "yyyy-MM-dd") & "'"
            Else
                sDate = "'" & sDate.Replace("'", "\'") & "'"
            End If
            If sTime = "" Then
                sTime = "'" & Now.Hour & ":" & Now.Minute & ":" & Now.Second & "'"
            Else
                sTime = "'" & sTime.Replace("'", "\'") & "'"
            End If
            Dim allmobile As ArrayList = MobileSMS(Mmobile, CLVar.BlastOnce)
            Dim ExcuteQue As New ArrayList
            Dim cmdText As String = ""
            For Count As Integer = 0 To allmobile.Count - 1
                cmdText = "insert into  draft (GSM,MessageBody,SenderName,DateSaved,TimeSave,Status,ReportLocation,UserID,portName) values ('" & allmobile(Count).ToString.Replace("'", "\'") & "','" & Mmessage.ToString.Replace("'", "\'") & "','" & SenderNameTemp.Replace("'", "\'") & "'," & sDate & "," & sTime & ",'" & StatusMsg.Replace("'", "\'") & "','" & ReportLoc.Replace("'", "\'") & "'," & CLVar.UserID & ",'" & portName.Replace("'", "\'") & "')"
                ExecuteSQL(cmdText)
            Next
            PreparePendingMSG = True
        Catch ex As Exception
            PreparePendingMSG = False
        End Try
    End Function
#End Region

#Region "Caching"

    Public Function GetTypeFormat1(ByVal TypeName As String, ByVal TypeValue As String) As String
        GetTypeFormat1 = ""
        If TypeName = "Int16" Or TypeName = "Int32" Or TypeName = "Int64" Or TypeName = "Double" Then
            GetTypeFormat1 = Val(TypeValue)
        ElseIf TypeName = "String" Then
            GetTypeFormat1 = "'" & TypeValue.Replace("''", "'").Replace("'", "''") & "'"
        ElseIf TypeName = "DateTime" Then
            If IsDate(TypeValue) Then
                Dim newdate As Date = CDate(TypeValue)
                GetTypeFormat1 = "'" & Format(newdate, "yyyy-MM-dd") & "'"
            Else
                GetTypeFormat1 = "Null"
            End If
        ElseIf TypeName = "TimeSpan" Then
            Dim dtp As New DateTimePicker
            Dim timeArray As String()
            dtp.Format = DateTimePickerFormat.Time
            Try
                dtp.Value = TypeValue
            Catch ex As Exception
                dtp.Value = Date.Now
            End Try
            timeArray = dtp.Value.TimeOfDay.ToString.Split(".")
            GetTypeFormat1 = "'" & timeArray(0) & "'"
        Else
            GetTypeFormat1 = "'" & TypeValue.Replace("''", "'").Replace("'", "''") & "'"
        End If

    End Function

    Public Function DesignCode(ByVal ds As DataSet, ByVal J As Integer, ByVal NetTableName As String) As String
        Try
            Dim strFields As String = ""
            Dim strValues As String = ""
            For J1 As Integer = 0 To ds.Tables(0).Columns.Count - 1
                If strFields = "" Then
                    strFields = ds.Tables(0).Columns(J1).ColumnName
                Else
                    strFields = strFields & "," & ds.Tables(0).Columns(J1).ColumnName
                End If
            Next
            strFields = strFields & ",DateUploaded,UniqueCode"
            For J1 As Short = 0 To ds.Tables(0).Columns.Count - 1
                If strValues = "" Then
                    strValues = GetTypeNetFormat(ds.Tables(0).Columns(J1).DataType.Name, ds.Tables(0).Rows(J)(J1).ToString)
                Else
                    strValues = strValues & "," & GetTypeNetFormat(ds.Tables(0).Columns(J1).DataType.Name, ds.Tables(0).Rows(J)(J1).ToString)
                End If
                System.Windows.Forms.Application.DoEvents()
            Next
            strValues = strValues & ",Date(now()),~~~+~~~" & CLVar.UniqueCode & "~~~+~~~"


            DesignCode = "Insert Into " & NetTableName & "(" & strFields & ") VALUES (" & strValues & ")"
        Catch ex As Exception
            DesignCode = ""
        End Try
    End Function

    Public Function GetTypeNetFormat(ByVal TypeName As String, ByVal TypeValue As String) As String
        GetTypeNetFormat = ""
        If TypeName = "Int16" Or TypeName = "Int32" Or TypeName = "Int64" Or TypeName = "Double" Then
            GetTypeNetFormat = Val(TypeValue)
        ElseIf TypeName = "String" Then
            GetTypeNetFormat = "~~~+~~~" & TypeValue.Replace("\'", "'").Replace("'", "~~~=~~~") & "~~~+~~~"
        ElseIf TypeName = "DateTime" Then
            If IsDate(TypeValue) Then
                Dim newdate As Date = CDate(TypeValue)
                GetTypeNetFormat = "~~~+~~~" & Format(newdate, "yyyy-MM-dd") & "~~~+~~~"
            Else
                GetTypeNetFormat = "~~~+~~~0000-00-00~~~+~~~"
            End If
        ElseIf TypeName = "TimeSpan" Then
            Dim dtp As New DateTimePicker
            Dim timeArray As String()
            dtp.Format = DateTimePickerFormat.Time
            Try
                dtp.Value = TypeValue
            Catch ex As Exception
                dtp.Value = Date.Now
            End Try
            timeArray = dtp.Value.TimeOfDay.ToString.Split(".")
            GetTypeNetFormat = "'" & timeArray(0) & "'"
        Else
            GetTypeNetFormat = "~~~+~~~" & TypeValue.Replace("\'", "'").Replace("'", "~~~=~~~") & "~~~+~~~"
        End If

    End Function


#End Region

#Region "Errors"
    Public Sub SaveInitialError(ByVal Inierror As String)
        Dim filename As String = "errorcyc.log"
        SaveInitialError(Inierror, CLVar.GlobalSettingsFolder, filename)
    End Sub
    Public Sub SaveInitialError(ByVal Inierror As String, ByVal filename As String)
        SaveInitialError(Inierror, CLVar.GlobalSettingsFolder, filename)
    End Sub
    Public Sub SaveInitialError(ByVal Inierror As String, ByVal path As String, ByVal filename As String)
        Try
            CLVar.GrabError(Inierror, "SaveInitialError")
            Dim fStream As IO.Stream
            If Not IO.File.Exists(path & filename) Then
                fStream = IO.File.Open(path & filename, FileMode.CreateNew, FileAccess.Write)
            Else
                fStream = IO.File.Open(path & filename, FileMode.Append, FileAccess.Write)
            End If
            Dim sw As IO.StreamWriter
            sw = New IO.StreamWriter(fStream)
            sw.WriteLine(Inierror)
            sw.Dispose()
            fStream.Dispose()
        Catch ex As Exception
        End Try
    End Sub
#End Region

End Class
