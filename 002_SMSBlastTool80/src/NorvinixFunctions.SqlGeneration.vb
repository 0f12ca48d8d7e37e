Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Management

Partial Public Class NorvinixFunctions
    Function GenerateSQLB(ByVal _frm As Control, _
    ByVal _TableName As String, _
    ByVal _WhereClause4Update As String, _
    Optional ByVal _InsertOrUpdate_True_4_Insert As Boolean = True) As String
        Try
            Dim _var As Boolean = False
            For Each txt In _frm.Controls
                If Len(txt.Tag) > 1 Then
                    _var = True
                    Dim _val As String = ""
                    If Len(txt.AccessibleName) = 0 Then
                        txt.AccessibleName = "0"
                    End If
                    If TypeOf txt Is DateTimePicker And IsDate(txt.Text) Then
                        Dim _dts As DateTimePicker = txt
                        If _dts.Format = DateTimePickerFormat.Time Then
                            Dim _tmp As DateTime = _dts.Value
                            Dim _tSpan As TimeSpan = _tmp.TimeOfDay
                            Dim _tmp2() As String = _tSpan.ToString.Split(".")
                            _val = _tmp2(0)
                        Else
                            _val = Format(_dts.Value, "yyyy-MM-dd")
                        End If
                    Else
                        If TypeOf txt Is System.Windows.Forms.RadioButton Then
                            Dim _rd As RadioButton = txt
                            _val = IIf(_rd.Checked, "1", "0")
                        ElseIf TypeOf txt Is CheckBox Then
                            Dim _ch As CheckBox = txt
                            _val = IIf(_ch.Checked, "1", "0")
                        ElseIf FindObjectProp(txt, "NorvinixDateTimeUniqueName", NorvinixFunctions.FindTypeOption.TextOption) Then
                            If txt.Text <> "" Then
                                _val = txt.Text
                            Else
                                _val = "0000-00-00"
                            End If
                        Else
                            Dim _parsed As Boolean
                            If Not Boolean.TryParse(GetObjectProp(txt, "UndoCurrencyFormat", NorvinixFunctions.FindTypeOption.TextOption), _parsed) Then
                                _val = txt.Text.Replace(",", "")
                            Else
                                Dim _flag As Boolean = False
                                Boolean.TryParse(GetObjectProp(txt, "EncryptPassword", NorvinixFunctions.FindTypeOption.TextOption), _flag)
                                If _flag And _InsertOrUpdate_True_4_Insert Then
                                    _val = PasswordEncrypt(txt.Text)
                                Else
                                    Boolean.TryParse(GetObjectProp(txt, "HoldingFilePath", NorvinixFunctions.FindTypeOption.TextOption), _flag)
                                    If _flag Then
                                        _val = txt.Text.Replace("\", "\\")
                                    Else
                                        _val = txt.Text
                                    End If
                                End If
                            End If
                        End If
                    End If
                    _val = _val.Replace("'", "''")
                    If Convert.ToInt16(txt.AccessibleName) <> 0 Then
                        If Trim(_val) = "" Then _val = "0"
                        _val = NumericSqlLiteral(_val)
                        If _InsertOrUpdate_True_4_Insert Then
                            dev1 += txt.Tag & ","
                            dev2 += _val & ","
                        Else
                            SQL += txt.Tag & " =" & _val & ","
                        End If
                    Else
                        If _InsertOrUpdate_True_4_Insert Then
                            dev1 += txt.Tag & ","
                            dev2 += "'" & _val & "',"
                        Else
                            SQL += txt.Tag & " ='" & _val & "' ,"
                        End If
                    End If
                End If
                If txt.HasChildren Then
                    GenerateSQLB(txt, _TableName, _WhereClause4Update, _InsertOrUpdate_True_4_Insert)
                End If
            Next
            If _var Then
                If _InsertOrUpdate_True_4_Insert Then
                    dev1 = dev1.Trim
                    dev2 = dev2.Trim
                    SQL = "( " & dev1.Substring(0, dev1.Length - 1) & " ) Values (" & dev2.Substring(0, dev2.Length - 1) & " )"
                End If
                SQL = SQL.Trim
            End If
            Return SQL
        Catch ex As Exception
            Me.LogError = ex.Message
        End Try
        Return ""
    End Function
    Function GenerateOnlySQL(ByVal _frm As Control, _
    Optional ByVal _InsertOrUpdate_True_4_Insert As Boolean = True) As String
        Try
            Dim dev1 As String = ""
            Dim dev2 As String = ""
            Dim txt As New Control
            For Each txt In _frm.Controls
                If Len(txt.Tag) > 1 Then
                    Dim _val As String = ""
                    If Len(txt.AccessibleName) = 0 Then
                        txt.AccessibleName = "0"
                    End If
                    If TypeOf txt Is DateTimePicker And IsDate(txt.Text) Then
                        Dim _dts As DateTimePicker = txt
                        If _dts.Format = DateTimePickerFormat.Time Then
                            Dim _tmp As DateTime = _dts.Value
                            Dim _tSpan As TimeSpan = _tmp.TimeOfDay
                            Dim _tmp2() As String = _tSpan.ToString.Split(".")
                            _val = _tmp2(0)
                        Else
                            _val = Format(_dts.Value, "yyyy-MM-dd")
                        End If
                    Else
                        If TypeOf txt Is System.Windows.Forms.RadioButton Then
                            Dim _rd As RadioButton = txt
                            _val = IIf(_rd.Checked, "1", "0")
                        ElseIf TypeOf txt Is CheckBox Then
                            Dim _ch As CheckBox = txt
                            _val = IIf(_ch.Checked, "1", "0")
                        ElseIf FindObjectProp(txt, "NorvinixDateTimeUniqueName", NorvinixFunctions.FindTypeOption.TextOption) Then
                            If txt.Text <> "" Then
                                _val = txt.Text
                            Else
                                _val = "0000-00-00"
                            End If
                        Else
                            Dim _parsed As Boolean
                            If Not Boolean.TryParse(GetObjectProp(txt, "UndoCurrencyFormat", NorvinixFunctions.FindTypeOption.TextOption), _parsed) Then
                                _val = txt.Text.Replace(",", "")
                            Else
                                Dim _flag As Boolean = False
                                Boolean.TryParse(GetObjectProp(txt, "EncryptPassword", NorvinixFunctions.FindTypeOption.TextOption), _flag)
                                If _flag And _InsertOrUpdate_True_4_Insert Then
                                    _val = PasswordEncrypt(txt.Text)
                                Else
                                    Boolean.TryParse(GetObjectProp(txt, "HoldingFilePath", NorvinixFunctions.FindTypeOption.TextOption), _flag)
                                    If _flag Then
                                        _val = txt.Text.Replace("\", "\\")
                                    Else
                                        _val = txt.Text
                                    End If
                                End If
                            End If
                        End If
                    End If
                    _val = _val.Replace("'", "''")
                    If Convert.ToInt16(txt.AccessibleName) <> 0 Then
                        If Trim(_val) = "" Then _val = "0"
                        _val = NumericSqlLiteral(_val)
                        If _InsertOrUpdate_True_4_Insert Then
                            dev1 += txt.Tag & ","
                            dev2 += _val & ","
                        Else
                            SQL += txt.Tag & " =" & _val & ","
                        End If
                    Else
                        If _InsertOrUpdate_True_4_Insert Then
                            dev1 += txt.Tag & ","
                            dev2 += "'" & _val & "',"
                        Else
                            SQL += txt.Tag & " ='" & _val & "' ,"
                        End If
                    End If
                End If
                If txt.HasChildren Then
                    _onlySqlCols = ""
                    _onlySqlVals = ""
                    GenerateOnlySQL(txt, _InsertOrUpdate_True_4_Insert)
                    If _InsertOrUpdate_True_4_Insert Then
                        dev1 += _onlySqlCols
                        dev2 += _onlySqlVals
                    End If
                End If
            Next
            If _InsertOrUpdate_True_4_Insert Then
                _onlySqlCols = dev1
                _onlySqlVals = dev2
                dev1 = dev1.Trim
                dev2 = dev2.Trim
                SQL = "( " & dev1.Substring(0, dev1.Length - 1) & " ) Values (" & dev2.Substring(0, dev2.Length - 1) & " )"
            End If
            Return IIf(SQL.Trim = "" Or _InsertOrUpdate_True_4_Insert, SQL, SQL.Substring(0, SQL.Length - 1))
        Catch ex As Exception
            Me.LogError = ex.Message
        End Try
        Return ""
    End Function
    Private _onlySqlCols As String = ""
    Private _onlySqlVals As String = ""
    Private Function NumericSqlLiteral(ByVal value As String) As String
        Dim _num As Decimal
        If Not Decimal.TryParse(value, System.Globalization.NumberStyles.Float, System.Globalization.CultureInfo.InvariantCulture, _num) Then
            Throw New FormatException("Value is not a valid number: " & value)
        End If
        Return value.Trim
    End Function
    Sub CreateAuditHistory(ByVal Xactivity As String)
        Dim _sql As String = ""
        _sql = "insert into  audit (Activity, DateRecorded, TimeRecorded,UserID,SystemName) VALUES (" & addbackslash(Xactivity, NorvinixFunctions.DBType.DBString, False) & ",date(),time()," & CLVar.UserID.ToString & ",'" & My.Computer.Name & "')"
        If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 _
            Or CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Then
            _sql = "insert into  audit (Activity, DateRecorded, TimeRecorded,UserID,SystemName) VALUES (" & addbackslash(Xactivity, NorvinixFunctions.DBType.DBString, False) & ",date(now()),time(now())," & CLVar.UserID.ToString & ",'" & My.Computer.Name & "')"
        ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_MSSQL _
            Or CLVar._TypeOfDatabase = CLVar.DataBaseTypes.SQL_Server_Compact_Edition Then
            _sql = "insert into  audit (Activity, DateRecorded, TimeRecorded,UserID,SystemName) VALUES (" & addbackslash(Xactivity, NorvinixFunctions.DBType.DBString, False) & ",getdate(),getdate()," & CLVar.UserID.ToString & ",'" & My.Computer.Name & "')"
        End If
        ExecuteSQL(_sql)
    End Sub
    Function GetUserInformation(ByRef frm2Dispose As Form, ByVal Username As String, ByVal Password As String, Optional ByVal ShowSystemData As Boolean = True, Optional ByVal dontShowFormAgain As Boolean = False) As Boolean
        ATTP(1) = "1st Attempt"
        ATTP(2) = "2nd Attempt"
        ATTP(3) = "3rd Attempt"
        ATTP(4) = "4th Attempt"
        ATTP(5) = "Final Attempt"
        Dim _ds As System.Data.DataSet
        Dim _recs As System.Data.DataRow

        Dim _sqlupdate As String = ""
        Dim _user As String = Username.Replace("'", "''")
        If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 Or CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Then
            _user = Username.Replace("\", "\\").Replace("'", "''")
        End If
        _ds = Me.DataSetData("Select applicationusers.sysID,SystemAdministrator,QtySms,Frequency,StaffNames,MaxQty, AutoSwitchTime, Export2ExcelRight,GroupID,ReportRight,NoAutoRefill,CodeConfigRight,MobileGenRight,MobileExtractRight,OpinionPollRight,ComplaintRight,RegisterRight,UpdateRight,DeleteRight,SaveRight, StartDate ,QtySent,AuditRight,SMSRight,EmailRight from applicationusers,applicationgroup where applicationusers.GroupID=applicationgroup.sysID AND applicationusers.RecordStatus = 0 AND  applicationgroup.RecordStatus=0 AND UserName='" & _user & "' AND UserPassword='" & PasswordEncrypt(Password) & "'")
        If _ds IsNot Nothing AndAlso _ds.Tables(0).Rows.Count > 0 Then
            Try
                _recs = _ds.Tables(0).Rows(0)
                CLVar.UserID = Val(_recs("sysID").ToString)
                CLVar.SystemConfigRight = IIf(Val(_recs("SystemAdministrator")) = 1, True, False)
                CLVar.MaxSMS = Val(_recs("QtySms").ToString)
                CLVar.smsDuration = _recs("Frequency").ToString
                CLVar.StaffNameFull = _recs("StaffNames").ToString
                CLVar.AllowedMaxSmsQuantity = IIf(Val(_recs("MaxQty")) = 1, True, False)
                CLVar.SaveRight = IIf(Val(_recs("SaveRight")) = 1, True, False)
                CLVar.ModifyRight = IIf(Val(_recs("UpdateRight")) = 1, True, False)
                CLVar.DeleteRight = IIf(Val(_recs("DeleteRight")) = 1, True, False)
                CLVar.ReportRight = IIf(Val(_recs("ReportRight")) = 1, True, False)
                CLVar.SMSRight = IIf(Val(_recs("SMSRight")) = 1, True, False)
                CLVar.EmailRight = IIf(Val(_recs("EmailRight")) = 1, True, False)
                CLVar.CodeConfigRight = IIf(Val(_recs("CodeConfigRight")) = 1, True, False)
                CLVar.AuditRight = IIf(Val(_recs("AuditRight")) = 1, True, False)
                CLVar.MobileGenRight = IIf(Val(_recs("MobileGenRight")) = 1, True, False)
                CLVar.MobileExtractRight = IIf(Val(_recs("MobileExtractRight")) = 1, True, False)
                CLVar.OpinionPollRight = IIf(Val(_recs("OpinionPollRight")) = 1, True, False)
                CLVar.ComplaintRight = IIf(Val(_recs("ComplaintRight")) = 1, True, False)
                CLVar.RegisterRight = IIf(Val(_recs("RegisterRight")) = 1, True, False)
                Dim _NoAutoRefill As Boolean = IIf(Val(_recs("NoAutoRefill")) = 1, True, False)
                If CLVar.AllowedMaxSmsQuantity = False Then
                    If _NoAutoRefill Then
                        If Not IsDate(_recs("StartDate")) Then
                            ExecuteSQL("Update applicationusers set StartDate=date(now()) where sysID=" & CLVar.UserID.ToString)
                        End If
                        Dim Qry As String = "Select abs(Datediff('d',date(),StartDate)) from applicationusers where sysID=" & CLVar.UserID.ToString
                        If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 Or CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Then
                            Qry = "Select Datediff(date(now()),StartDate) from applicationusers where sysID=" & CLVar.UserID.ToString
                        End If
                        Dim Gap As Long = Val(SingleValue(Qry))
                        If CLVar.smsDuration = "Daily" Then
                            If Gap > 1 Then
                                _sqlupdate = "Update applicationusers SET QtySent=QtySms,StartDate=now()  where sysID=" & CLVar.UserID.ToString
                            End If
                        ElseIf CLVar.smsDuration = "Weekly" Then
                            If Gap > 7 Then
                                _sqlupdate = "Update applicationusers SET QtySent=QtySms,StartDate=now() where sysID=" & CLVar.UserID.ToString
                            End If
                        Else
                            If Gap > 31 Then
                                _sqlupdate = "Update applicationusers SET QtySent=QtySms,StartDate=now()  where sysID=" & CLVar.UserID.ToString
                            End If
                        End If
                        ExecuteSQL(_sqlupdate)
                    End If
                End If
                CLVar.QtySent = Val(_recs("QtySent"))
                If _sqlupdate <> "" Then CLVar.QtySent = Val(_recs("QtySms"))
                CLVar.AutoSwitchTime = Val(_recs("AutoSwitchTime")) * 60
                CLVar.NumberReady = CLVar.AutoSwitchTime

                _recs = Nothing
                _ds.Dispose()
                If ShowSystemData Then
                    SetSystemStaticData()
                End If
                SuggestUser("suggest.cyc", Username, NorvinixFunctions.ReaderTypeOption.WriteType)
                If dontShowFormAgain = False Then
                    MoreVariables.frmGlobalSMSCenter.Show()
                End If
                FinalizeSystemSetup()
                If frm2Dispose IsNot Nothing Then
                    frm2Dispose.Dispose()
                End If
                If ShowSystemData Then
                    CreateAuditHistory("Logged in")
                Else
                    CreateAuditHistory("Re Logged in")
                End If

                Return True
            Catch exp As Exception
                MessageBox.Show("User Credentials not found please try again", "Access denied")
                _ds = Nothing
                Return False
            End Try
        Else
            LoginLenght += 1
            If ShowSystemData Then
                CreateAuditHistory("Wrong Password On Login X " & LoginLenght.ToString & " By " & Username)
            Else
                CreateAuditHistory("Wrong Password On Re Login X " & LoginLenght.ToString & " By " & Username)
            End If
            _ds = Nothing
            MessageBox.Show("Credentials you entered are/is not correct: " & ATTP(LoginLenght), "Access denied", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            If LoginLenght >= 5 Then
                MessageBox.Show("The Application will shutdown now", "Quit", MessageBoxButtons.OK, MessageBoxIcon.Error)
                CLVar.DontAskClose = True
                End
            End If
            Return False
        End If
    End Function

End Class
