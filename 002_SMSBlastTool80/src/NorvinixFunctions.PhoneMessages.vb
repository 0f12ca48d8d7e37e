Imports System.Net.Mail
Imports System.DirectoryServices
Imports System.Xml.Serialization
Imports System
Imports System.Security.Cryptography
Imports System.IO.Ports
Imports System.Web.HttpUtility
Imports System.Text.RegularExpressions
Imports System.Management
Imports Microsoft.Office.Interop

Imports System.Data.SqlClient
Imports System.Data.OleDb
Partial Public Class NorvinixFunctions

#Region "Process Phone Message"

    Public Sub ProcessPhoneMessage()
        If CLVar.HasInboxProcessOn Then Exit Sub
        Try
            If Not CLVar.HasInboxProcessOn Then
                CLVar.HasInboxProcessOn = True

                '====== Check if reformating is required prior to checking if the first characters tal... matches with the first characters in the code
                Dim dsCodeConfirm As DataSet = DataSetData("select codeName,reformatInbound from codeconfig where codeStatus=1")

                If dsCodeConfirm Is Nothing OrElse dsCodeConfirm.Tables(0).Rows.Count <= 0 Then Exit Sub

                Dim noCodeComfirm As Long = dsCodeConfirm.Tables(0).Rows.Count
                Dim codeConfigArray(dsCodeConfirm.Tables(0).Rows.Count, 2) As String

                Dim codeRow As Long
                For codeRow = 0 To dsCodeConfirm.Tables(0).Rows.Count - 1
                    Dim dsrow As DataRow = dsCodeConfirm.Tables(0).Rows(codeRow)
                    codeConfigArray(codeRow, 0) = dsrow(0)
                    codeConfigArray(codeRow, 1) = dsrow(1)
                    dsrow = Nothing

                    Application.DoEvents()
                Next
                dsCodeConfirm.Dispose()

                Dim dsInboxsms As DataSet = DataSetData("select Message,Mobile,transCode,trialTimes from intbound where executed=0 AND trialTimes<11")
                Dim inTimesToTry As Int16 = 0
                Dim inboxRow As Long

                For inboxRow = 0 To dsInboxsms.Tables(0).Rows.Count - 1
                    Dim dsRow2 As DataRow = dsInboxsms.Tables(0).Rows(inboxRow)
                    Dim inboxMessage, inMobileNumber, inTransCode As String
                    inboxMessage = dsRow2(0)
                    inMobileNumber = dsRow2(1)
                    inTransCode = dsRow2(2)
                    inTimesToTry = Val(dsRow2(3))
                    dsRow2 = Nothing

                    Dim CodeMatchCount As Long = 0
                    Dim reformatedInboxMessage As String = ""
                    Dim thiscodeLeft As String = ""

                    Dim codeIndex As Long
                    For codeIndex = 0 To noCodeComfirm - 1
                        If Val(codeConfigArray(codeIndex, 1)) = 1 Then
                            reformatedInboxMessage = reformatinboxmsg(inboxMessage)
                        Else
                            reformatedInboxMessage = inboxMessage
                        End If
                        reformatedInboxMessage = reformatedInboxMessage.Trim
                        thiscodeLeft = Left(reformatedInboxMessage, codeConfigArray(codeIndex, 0).Length)
                        CodeMatchCount = Val(getSingleValue("select sysID from codeconfig where codeName=" & addbackslash(thiscodeLeft, NorvinixFunctions.DBType.DBString, False)))
                        If CodeMatchCount > 0 Then
                            dsCodeConfirm = DataSetData("select * from codeconfig where sysID=" & Val(CodeMatchCount))
                            If Not (dsCodeConfirm Is Nothing OrElse dsCodeConfirm.Tables(0).Rows.Count <= 0) Then
                                Dim dsCodeconfigrow As DataRow = dsCodeConfirm.Tables(0).Rows(0)
                                Dim CodeName, CodeType, CodeSeparator As String
                                CodeName = dsCodeconfigrow("codeName")

                                CodeType = dsCodeconfigrow("codeType")
                                Dim ReplyMessage As String = dsCodeconfigrow("autoReplyMessage")
                                Dim CanReply As Boolean = IIf(Val(dsCodeconfigrow("autoReply")) = 1, True, False)
                                Dim ReplyMode As String = dsCodeconfigrow("replyMode")
                                CodeSeparator = dsCodeconfigrow("codeSeperator")
                                Dim CodeNotFoundAutoreply As Boolean = IIf(Val(dsCodeconfigrow("codeNotFoundReply")) = 1, True, False)
                                Dim CodeNotFoundMsg As String = dsCodeconfigrow("CodeNotFoundMsg")
                                Dim helpmsg As String = dsCodeconfigrow("helpmsg")

                                Dim constring, codeCommandText As String
                                constring = dsCodeconfigrow("connectionString")
                                codeCommandText = dsCodeconfigrow("CommandText")
                                Dim gendbType As CLVar.DataBaseTypes = getdbType(dsCodeconfigrow("DbType"))

                                Dim where1field, where2field, where3field As String
                                Dim iswhere1fieldnumber, iswhere2fieldnumber, iswhere3fieldnumber As Boolean
                                where1field = dsCodeconfigrow("firstField")
                                iswhere1fieldnumber = IIf(Val(dsCodeconfigrow("firstfieldType")) = 1, True, False)
                                where2field = dsCodeconfigrow("secondField")
                                iswhere2fieldnumber = IIf(Val(dsCodeconfigrow("secondFieldType")) = 1, True, False)
                                where3field = dsCodeconfigrow("thirdField")
                                iswhere3fieldnumber = IIf(Val(dsCodeconfigrow("thirdFieldType")) = 1, True, False)
                                Dim uniquemobile As Boolean = IIf(Val(dsCodeconfigrow("uniqueMobile")) = 1, True, False)
                                dsCodeconfigrow = Nothing
                                dsCodeConfirm.Dispose()

                                CheckPhoneMessages(CodeName, CodeType, CanReply, ReplyMessage, ReplyMode, CodeSeparator, CodeNotFoundAutoreply, CodeNotFoundMsg, helpmsg, constring, codeCommandText, gendbType, where1field, iswhere1fieldnumber, where2field, iswhere2fieldnumber, where3field, iswhere3fieldnumber, inMobileNumber, inboxMessage, inTransCode, uniquemobile, inTimesToTry, "modem")
                            End If

                            Exit For
                        End If
                        Application.DoEvents()
                    Next
                    Application.DoEvents()
                Next
                dsInboxsms.Dispose()
            End If
        Catch ex As Exception
            GrabError(ex.Message, "ProcessPhoneMessage")
        Finally
            CLVar.HasInboxProcessOn = False
        End Try
    End Sub

    Public Function getdbType(ByVal sm As String) As DataBaseTypes
        If sm = "MySQL" Then Return CLVar.DataBaseTypes.db_ODBC3_5
        If sm = "MSSQL" Then Return CLVar.DataBaseTypes.db_MSSQL
        If sm = "Oracle" Then Return CLVar.DataBaseTypes.db_Oracle
        If sm = "Access" Then Return CLVar.DataBaseTypes.db_ACCESS
        If sm = "DSN" Then Return CLVar.DataBaseTypes.db_DSN
        Return CLVar.DataBaseTypes.db_ODBC3_5
    End Function

    Public Function CheckPhoneMessages(ByVal codeName As String, _
                                               ByVal codeType As String, _
                                               ByVal CanReply As Boolean, _
                                               ByVal ReplyMessage As String, _
                                               ByVal ReplyMode As String, _
                                               ByVal codeSeperator As String, _
                                               ByVal CodeNotFoundAutoreply As Boolean, _
                                               ByVal CodeNotFoundMsg As String, _
                                               ByVal helpMsgas As String, _
                                               ByVal conString As String, _
                                               ByVal CommandText As String, _
                                               ByVal gendbType As CLVar.DataBaseTypes, _
                                               ByVal where1field As String, _
                                               ByVal iswhere1fieldnumber As Boolean, _
                                               ByVal where2field As String, _
                                               ByVal iswhere2fieldnumber As Boolean, _
                                               ByVal where3field As String, _
                                               ByVal iswhere3fieldnumber As Boolean, _
                                               ByVal MobileNumber As String, _
                                               ByVal inboxMessage As String, _
                                               ByVal transCode As String, _
                                               ByVal uniqueMobile As Boolean, _
                                               ByVal trialTimes As Int16, _
                                               ByVal ReportLocation As String) As String
        Try
            Dim reFormattedMsg, SQL_STATEMENT As String
            SQL_STATEMENT = ""
            If Trim(codeSeperator) = "" Then codeSeperator = " "

            SQL_STATEMENT = "update intbound set trialTimes=trialTimes+1 where transCode=" & addbackslash(transCode, NorvinixFunctions.DBType.DBString, False)
            ExecuteSQL(SQL_STATEMENT)

            If codeType = "Help" Then
                If helpMsgas <> "" AndAlso CanReply Then
                    ReportLocation = "Modem"
                    SaveInMessageQueue(ReplyMode, helpMsgas, MobileNumber)
                End If

                SQL_STATEMENT = "update intbound set executed=1 where transCode=" & addbackslash(transCode, NorvinixFunctions.DBType.DBString, False)
                Call ExecuteSQL(SQL_STATEMENT)
                Return helpMsgas
            ElseIf codeType = "Complaint" Then
                If ReplyMessage <> "" AndAlso CanReply Then
                    ReportLocation = "Modem"
                    SaveInMessageQueue(ReplyMode, ReplyMessage, MobileNumber)
                End If
                reFormattedMsg = Right(inboxMessage, inboxMessage.Length - codeName.Length)
                reFormattedMsg = reFormattedMsg.Trim
                SQL_STATEMENT = "update intbound set executed=1,ComplaintMsg=" & addbackslash(reFormattedMsg, NorvinixFunctions.DBType.DBString, False) & " where transCode=" & addbackslash(transCode, NorvinixFunctions.DBType.DBString, False)
                Call ExecuteSQL(SQL_STATEMENT)
                Return reFormattedMsg

            ElseIf codeType = "Registration" Then
                Dim firstPart, secondPart, thirdPart As String
                firstPart = ""
                secondPart = ""
                thirdPart = ""

                reFormattedMsg = Right(inboxMessage, inboxMessage.Length - codeName.Length)
                reFormattedMsg = reFormattedMsg.Trim
                Dim codeparameters() As String = Split(reFormattedMsg, codeSeperator)

                If Not codeparameters(0) Is Nothing Then
                    firstPart = codeparameters(0)
                End If
                If codeparameters.Length > 1 AndAlso Not codeparameters(1) Is Nothing Then
                    secondPart = codeparameters(1)
                End If
                If codeparameters.Length > 2 AndAlso Not codeparameters(2) Is Nothing Then
                    thirdPart = ""
                    Dim fox As Int16
                    For fox = 2 To codeparameters.Length - 1
                        thirdPart = thirdPart & " " & codeparameters(fox)
                    Next
                End If
                SQL_STATEMENT = "insert into  register (mobileNumber,FirstPart,secondPart,thirdPart,dateCreated,timeCreated,codeName) Values (" + addbackslash(MobileNumber, NorvinixFunctions.DBType.DBString, True) + addbackslash(firstPart, NorvinixFunctions.DBType.DBString, True) + addbackslash(secondPart, NorvinixFunctions.DBType.DBString, True) + addbackslash(thirdPart, NorvinixFunctions.DBType.DBString, True) + "date(),time()," & addbackslash(codeName, NorvinixFunctions.DBType.DBString, False) & ")"

                If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 OrElse CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Then
                    SQL_STATEMENT = "insert into  register (mobileNumber,FirstPart,secondPart,thirdPart,dateCreated,timeCreated,codeName) Values (" + addbackslash(MobileNumber, NorvinixFunctions.DBType.DBString, True) + addbackslash(firstPart, NorvinixFunctions.DBType.DBString, True) + addbackslash(secondPart, NorvinixFunctions.DBType.DBString, True) + addbackslash(thirdPart, NorvinixFunctions.DBType.DBString, True) + "date(now()),time(now())," & addbackslash(codeName, NorvinixFunctions.DBType.DBString, False) & ")"
                End If

                If ExecuteSQL(SQL_STATEMENT) Then
                    SQL_STATEMENT = "update intbound set executed=1 where transCode=" & addbackslash(transCode, NorvinixFunctions.DBType.DBString, False)
                    ExecuteSQL(SQL_STATEMENT)
                    If ReplyMessage <> "" AndAlso CanReply Then
                        ReportLocation = "Modem"
                        SaveInMessageQueue(ReplyMode, ReplyMessage, MobileNumber)
                    End If
                End If
                Return firstPart & " " & secondPart & " " & thirdPart & "  was received and recorded."
            ElseIf codeType = "Opinion Poll" Then
                SQL_STATEMENT = "update intbound set executed=1,CodeName=" & addbackslash(codeName, NorvinixFunctions.DBType.DBString, False) & " where transCode=" & addbackslash(transCode, NorvinixFunctions.DBType.DBString, False)
                Call ExecuteSQL(SQL_STATEMENT)
                If ReplyMessage <> "" AndAlso CanReply Then
                    ReportLocation = "Modem"
                    SaveInMessageQueue(ReplyMode, ReplyMessage, MobileNumber)
                End If
                Return ReplyMessage
            ElseIf codeType = "Two Way Messaging From Database" Then
                Dim SearchText As String
                SQL_STATEMENT = "update intbound set executed=1 where transCode=" & addbackslash(transCode, NorvinixFunctions.DBType.DBString, False)
                Call ExecuteSQL(SQL_STATEMENT)

                SQL_STATEMENT = CommandText
                Dim searchingString As String = ""
                Dim varField1, varField2, varField3 As String
                varField1 = ""
                varField2 = ""
                varField3 = ""
                Dim inmessages() As String = Split(Right(inboxMessage, inboxMessage.Length - codeName.Length).Trim, codeSeperator)
                If inmessages.Length > 0 Then
                    Dim codeUpload As String = inmessages(0)
                    codeUpload = "select sysID from codeconfig where codePassword=" & addbackslash(codeUpload, NorvinixFunctions.DBType.DBString, False) & " AND codeName=" & addbackslash(codeName, NorvinixFunctions.DBType.DBString, False)
                    If Not HasRows(codeUpload) Then
                        ReplyMessage = "Access denied;please enter correct codename" & codeSeperator & "code password" & codeSeperator & " and other optional field(s) where necessary"
                        If CanReply Then
                            ReportLocation = "Modem"
                            SaveInMessageQueue(ReplyMode, ReplyMessage, MobileNumber)
                        End If
                        Return ReplyMessage
                    End If
                Else
                    ReplyMessage = "Access denied;please enter correct codename" & codeSeperator & "code password" & codeSeperator & " and other optional field(s) where necessary"
                    If CanReply Then
                        ReportLocation = "Modem"
                        SaveInMessageQueue(ReplyMode, ReplyMessage, MobileNumber)
                    End If
                    Return ReplyMessage
                End If
                If inmessages.Length > 1 Then varField1 = inmessages(1)
                If inmessages.Length > 2 Then varField2 = inmessages(2)
                If inmessages.Length > 3 Then varField3 = inmessages(3)

                searchingString = searchingString & getValue(where1field, varField1, gendbType, iswhere1fieldnumber)
                searchingString = searchingString & getValue(where2field, varField2, gendbType, iswhere2fieldnumber)
                searchingString = searchingString & getValue(where3field, varField3, gendbType, iswhere3fieldnumber)

                SearchText = SQL_STATEMENT
                If searchingString <> "" Then
                    If Not SQL_STATEMENT.Contains(" where ") Then
                        SearchText = SQL_STATEMENT & " where " & searchingString
                    Else
                        SearchText = SQL_STATEMENT & " AND " & searchingString
                    End If
                End If
                Me(CarrierVar) = ""
                SearchText = getSingleValue(SearchText, conString, gendbType)

                If Not SearchText = "" Then
                    If CanReply Then
                        ReportLocation = "Modem"
                        SaveInMessageQueue(ReplyMode, SearchText, MobileNumber)
                    End If
                End If
                SearchText = IIf(SearchText = "", "No record found please", SearchText)
                Return IIf(Me(CarrierVar) = "", SearchText, Me(CarrierVar))
            ElseIf codeType = "Administration-Opinion Poll" Then
                Dim codeMembers As String
                codeMembers = Right(inboxMessage, inboxMessage.Length - codeName.Length).Trim
                Dim members() As String = Split(codeMembers, codeSeperator)
                Dim VarCodeGroup, VarCodePassword, ReplyMessageAll As String
                If members.Length < 2 Then
                    ReplyMessage = "Access denied;please enter correct codename" & codeSeperator & "code group" & codeSeperator & " and code password"
                Else
                    VarCodeGroup = members(0)
                    VarCodePassword = members(1)


                    Dim sqlStmt As String = "Select codeName from codeconfig where " & _
                    " codeName=" & addbackslash(codeName, NorvinixFunctions.DBType.DBString, False) & " AND codePassword=" & addbackslash(VarCodePassword, NorvinixFunctions.DBType.DBString, False)
                    If Not HasRows(sqlStmt) Then
                        ReplyMessage = "Access denied;please enter correct codename" & codeSeperator & "code group" & codeSeperator & " and code password"
                    Else
                        Dim codesInGp As DataSet = DataSetData("select codeName,codeRealName from codeconfig where  codeGroup=" & addbackslash(VarCodeGroup, NorvinixFunctions.DBType.DBString, False))

                        If Not (codesInGp Is Nothing OrElse codesInGp.Tables(0).Rows.Count <= 0) Then
                            Dim statArray(codesInGp.Tables(0).Rows.Count, 2) As String
                            Dim nocodes As Integer = codesInGp.Tables(0).Rows.Count
                            Dim sumCount As Long
                            Dim codeRow As Integer
                            For codeRow = 0 To codesInGp.Tables(0).Rows.Count - 1
                                Dim dsrow As DataRow = codesInGp.Tables(0).Rows(codeRow)
                                If uniqueMobile Then
                                    SQL_STATEMENT = "select count(distinct Mobile) from intbound where CodeName<>'' AND CodeName=" & addbackslash(dsrow(0), NorvinixFunctions.DBType.DBString, False)
                                Else
                                    SQL_STATEMENT = "select count(sysID) from intbound where CodeName<>'' AND CodeName=" & addbackslash(dsrow(0), NorvinixFunctions.DBType.DBString, False)
                                End If

                                statArray(codeRow, 0) = dsrow(1)
                                statArray(codeRow, 1) = getSingleValue(SQL_STATEMENT)
                                sumCount = sumCount + Val(statArray(codeRow, 1))
                                dsrow = Nothing
                            Next
                            ReplyMessageAll = ""
                            For codeRow = 0 To nocodes - 1
                                Dim percent As String = "0"
                                If Val(statArray(codeRow, 1)) > 0 Then
                                    percent = Format((Val(statArray(codeRow, 1)) / sumCount) * 100, "0.00")
                                    percent = Val(percent)
                                End If
                                percent = percent & "%,"
                                If ReplyMessageAll <> "" Then
                                    ReplyMessageAll = ReplyMessageAll & vbNewLine
                                End If
                                ReplyMessageAll = ReplyMessageAll & statArray(codeRow, 0) & " scored " & statArray(codeRow, 1) & " " & IIf(Val(statArray(codeRow, 1)) > 1, "votes", "vote") & "," & percent
                                Application.DoEvents()
                            Next
                            ReplyMessage = ReplyMessageAll & vbNewLine & "Total vote is " & Format(sumCount, "0,0") & "."
                        Else
                            ReplyMessage = "Access denied;please enter correct codename" & codeSeperator & "code group" & codeSeperator & " and code password"
                        End If
                    End If
                End If
                SQL_STATEMENT = "update intbound set executed=1 where transCode=" & addbackslash(transCode, NorvinixFunctions.DBType.DBString, False)
                Call ExecuteSQL(SQL_STATEMENT)
                If CanReply Then
                    ReportLocation = "Modem"
                    SaveInMessageQueue(ReplyMode, ReplyMessage, MobileNumber)
                End If
                Return ReplyMessage
            ElseIf codeType = "Advanced Adminitration" Then
                Dim SearchText As String
                SQL_STATEMENT = "update intbound set executed=1 where transCode=" & addbackslash(transCode, NorvinixFunctions.DBType.DBString, False)
                Call ExecuteSQL(SQL_STATEMENT)
                SQL_STATEMENT = CommandText
                Dim searchingString As String = ""
                Dim varField1, varField2, varField3 As String
                varField1 = ""
                varField2 = ""
                varField3 = ""
                Dim allMemberVariables() As String = Split(Right(inboxMessage, inboxMessage.Length - codeName.Length).Trim, codeSeperator)

                If allMemberVariables.Length > 0 Then
                    Dim codeUpload As String = allMemberVariables(0)
                    codeUpload = "select sysID from codeconfig where codePassword=" & addbackslash(codeUpload, NorvinixFunctions.DBType.DBString, False) & " AND codeName=" & addbackslash(codeName, NorvinixFunctions.DBType.DBString, False)
                    If Not HasRows(codeUpload) Then
                        ReplyMessage = "Access denied;please enter correct codename" & codeSeperator & "code password" & codeSeperator & " and other optional field(s) where necessary"
                        If CanReply Then
                            ReportLocation = "Modem"
                            SaveInMessageQueue(ReplyMode, ReplyMessage, MobileNumber)
                        End If
                        Return ReplyMessage
                    End If
                Else
                    ReplyMessage = "Access denied;please enter correct codename" & codeSeperator & "code password" & codeSeperator & " and other optional field(s) where necessary"
                    If CanReply Then
                        ReportLocation = "Modem"
                        SaveInMessageQueue(ReplyMode, ReplyMessage, MobileNumber)
                    End If
                    Return ReplyMessage
                End If

                If allMemberVariables.Length > 1 Then varField1 = allMemberVariables(1)
                If allMemberVariables.Length > 2 Then varField2 = allMemberVariables(2)
                If allMemberVariables.Length > 3 Then varField3 = allMemberVariables(3)

                searchingString = searchingString & getValue(where1field, varField1, gendbType, iswhere1fieldnumber)
                searchingString = searchingString & getValue(where2field, varField2, gendbType, iswhere2fieldnumber)
                searchingString = searchingString & getValue(where3field, varField3, gendbType, iswhere3fieldnumber)

                SearchText = SQL_STATEMENT
                If searchingString <> "" Then
                    If Not SQL_STATEMENT.Contains(" where ") Then
                        SearchText = SQL_STATEMENT & " where " & searchingString
                    Else
                        SearchText = SQL_STATEMENT & " AND " & searchingString
                    End If
                End If
                Me(CarrierVar) = ""
                SearchText = getSingleValue(SearchText, conString, gendbType)

                If Not SearchText = "" Then
                    If CanReply Then
                        ReportLocation = "Modem"
                        SaveInMessageQueue(ReplyMode, SearchText, MobileNumber)
                    End If
                End If
                SearchText = IIf(SearchText = "", "No record found please", SearchText)
                Return IIf(Me(CarrierVar) = "", SearchText, Me(CarrierVar))
            Else

                If CodeNotFoundAutoreply AndAlso CodeNotFoundMsg <> "" Then
                    ReportLocation = "Modem"
                    SaveInMessageQueue(ReplyMode, CodeNotFoundMsg, MobileNumber)
                    Return CodeNotFoundMsg
                End If
            End If

            Return "Code not found"
        Catch ex As Exception
            GrabError(ex.Message, "CheckPhoneMessages")
            Return ("Error occured!")
        End Try
    End Function

    Private Function getValue(ByVal sf As String, ByVal sv As String, ByVal _gendbType As CLVar.DataBaseTypes, Optional ByVal dbType As Boolean = False) As String
        If sv = "" Then Return ""
        If dbType Then
            Return sf & "=" & Val(sv)
        Else
            Select Case _gendbType
                Case CLVar.DataBaseTypes.db_ACCESS, CLVar.DataBaseTypes.db_MSSQL, CLVar.DataBaseTypes.db_Oracle
                    Return sf & "='" & sv.Replace("'", "''") & "'"
            End Select
            Return sf & "='" & sv.Replace("\", "\\").Replace("'", "\'") & "'"
        End If
    End Function

#End Region


End Class
