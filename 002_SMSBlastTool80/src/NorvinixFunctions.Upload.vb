' Sends queued local records to a remote SOAP service, refreshes reseller settings from that
' service, runs a multi-statement SQL script in one transaction, and builds INSERT or UPDATE
' statements from form controls. goUploadData reads queue rows from uploadtable, gathers each
' row's matching records into a DataSet, sends them in batches through UpdateContacts, and deletes
' the queue rows whose sysIDs the server returns. goCheckReseller gates goDownloadReseller, which
' writes the returned values into config. The shared flags dataUploadStarted, NoTried and
' DontShowProgressBar carry state between upload calls, and CreateDatabase switches the shared
' connection string while it runs.
Imports SMS_Blast_Tool_8._0.xsmsblast
Imports System.DirectoryServices
Imports System.Web.Services.Protocols
Imports System.Net.Mail
Imports System.Drawing.Printing
Imports System.Web
Imports System.Web.HttpUtility
Imports System.Globalization

Partial Public Class NorvinixFunctions
    
    Public Sub goUploadData()
        ' The dataUploadStarted flag stops a second upload from starting while one is running. The
        ' Finally block clears it, and the retry path clears it before calling itself again.
        If dataUploadStarted = True Then Exit Sub
        dataUploadStarted = True
        Dim SendSMSProcess As New SendSMSProcess
        SendSMSProcess.Text = "Connecting to database server,please wait...."
        ' When DontShowProgressBar is True the progress form is still created and updated but
        ' never shown.
        If Me.DontShowProgressBar = False Then SendSMSProcess.Show()
        Try


            Dim x As mitatiasmsBlast = MakeSoapLink()
            ' Exit Sub inside the Try still runs Finally, so the flag is reset and the form is
            ' disposed on every early exit.
            If x Is Nothing = True Then Exit Sub
            Dim sSQL As String
            ' Each queue row names a source table and the TransCode value whose records must be
            ' sent. TrialTime counts failed attempts and sysID identifies the row for deletion.
            sSQL = "Select  TableName, DbType, dbUID, TrialTime, sysID from uploadtable"
            Dim ds As DataSet = DataSetData(sSQL)
            ' An empty queue ends the upload without contacting the server.
            If ds Is Nothing = True OrElse ds.Tables(0).Rows.Count < 1 Then Exit Sub

            SendSMSProcess.CancelStartedProcess = False

            Dim headerDataSet As DataSet
            Dim detailTable As DataTable
            Dim i As Long
            Dim dbtype, dbUid, TableName, TrialTime, SysId As String
            headerDataSet = New DataSet
            detailTable = New DataTable

            ' j counts the queue rows handled since the last send, including rows that produced no
            ' data.
            Dim j As Int16 = 0

            For i = 0 To ds.Tables(0).Rows.Count - 1
                Docountering(SendSMSProcess.Bar1, SendSMSProcess.lblCounter, ds.Tables(0).Rows.Count, i, "")
                With ds.Tables(0).Rows(i)
                    TableName = .Item("TableName")
                    dbtype = .Item("DbType")
                    dbUid = .Item("dbUID")
                    TrialTime = .Item("TrialTime")
                    SysId = .Item("sysID")
                End With

                sSQL = "Select * from " & TableName & " where TransCode=" & addbackslash(dbUid, NorvinixFunctions.DBType.DBString, False)
                ' This first query is used only to obtain the table's field list through
                ' getTableFields. The records themselves are read by the second query.
                Dim FieldCollection As String = getTableFields(sSQL, Nothing)
                If FieldCollection <> "" Then
                    ' The appended literal columns give every sent row the DbType and sysID of its
                    ' queue row, plus the two unique codes.
                    FieldCollection = FieldCollection & ",'" & dbtype & "' As DbType,'" & _
                        cUniqueCode & "' as cuniquecode" & ",'" & UniqueCode & "' As UniqueCode,'" & _
                        SysId & "' as sysID"

                    sSQL = "Select " & FieldCollection & " from " & TableName & " where TransCode=" & addbackslash(dbUid, NorvinixFunctions.DBType.DBString, False)
                    detailTable = DataSetDataTable(sSQL)
                    If detailTable Is Nothing = False AndAlso detailTable.Rows.Count > 0 Then
                        ' DataSet table names must be unique, so the loop index is appended. For
                        ' example, two queue rows for contacts become "contacts!!!0" and
                        ' "contacts!!!1".
                        detailTable.TableName = TableName & "!!!" & i.ToString
                        headerDataSet.Tables.Add(detailTable)
                    Else
                        ' When no records match, the queue row is kept and its TrialTime is
                        ' increased by one instead of being sent.
                        sSQL = "Update uploadtable SET TrialTime=TrialTime+1 where sysID=" & Val(SysId)
                        ExecuteSQL(sSQL)
                    End If
                End If


                ' DoEvents lets the progress form's cancel control set CancelStartedProcess.
                ' Answering Yes exits through Finally, so any batch not yet sent is dropped.
                Application.DoEvents()
                If SendSMSProcess.CancelStartedProcess = True Then
                    If MessageBox.Show("Are you sure you want to cancel this upload", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then SendSMSProcess.CancelStartedProcess = False Else Exit Sub
                End If

                j = j + 1
                ' A batch is sent once j exceeds BlastOnce. With BlastOnce = 5, a send happens
                ' after every sixth queue row.
                If j > BlastOnce Then
                    j = 0
                    If headerDataSet.Tables.Count > 0 Then
                        SendSMSProcess.Text = "Querying the server...."
                        Application.DoEvents()
                        ' The third argument joins the encrypted machine name with whatever
                        ' statement sSQL last held. That is either the detail Select or the
                        ' TrialTime Update.
                        Dim Result As String = x.UpdateContacts(headerDataSet, UniqueCode, EncryptSQL(My.Computer.Name) & "|||" & sSQL, My.Computer.Name)
                        ' The reply is read as a comma-separated list of sysIDs to remove from the
                        ' queue. Val turns a non-numeric entry into 0, so that delete targets
                        ' sysID=0.
                        Dim arrangeArray As String() = Split(Result, ",")
                        Dim k As Int16
                        For k = 0 To arrangeArray.Length - 1
                            Docountering(SendSMSProcess.Bar2, SendSMSProcess.lblCounter1, arrangeArray.Length, k, "")
                            SendSMSProcess.Text = "Data upload was successful..."

                            SendSMSProcess.PleaseWait1.Visible = True
                            SendSMSProcess.PleaseWait1.LabelName = "Cleaning up the system with record no. " & Val(arrangeArray(k))
                            Application.DoEvents()
                            sSQL = "Delete from uploadtable where sysID=" & Val(arrangeArray(k))
                            ExecuteDatabase(sSQL, False)
                        Next
                        ' Clearing the tables starts the next batch empty. Queue rows whose sysID
                        ' was not returned stay in uploadtable for a later run.
                        headerDataSet.Tables.Clear()
                    End If
                End If
                Application.DoEvents()
            Next

            ' Sends the remainder, fewer than a full batch, that was collected after the last
            ' in-loop send.
            If headerDataSet.Tables.Count > 0 Then
                SendSMSProcess.Text = "Querying the server...."
                Application.DoEvents()
                Dim Result As String = x.UpdateContacts(headerDataSet, UniqueCode, EncryptSQL(My.Computer.Name) & "|||" & sSQL, My.Computer.Name)
                Dim arrangeArray As String() = Split(Result, ",")
                Dim k As Int16
                For k = 0 To arrangeArray.Length - 1
                    Docountering(SendSMSProcess.Bar2, SendSMSProcess.lblCounter1, arrangeArray.Length, k, "")
                    SendSMSProcess.Text = "Data upload was successful..."

                    SendSMSProcess.PleaseWait1.Visible = True
                    SendSMSProcess.PleaseWait1.LabelName = "Cleaning up the system with record no. " & Val(arrangeArray(k))
                    Application.DoEvents()
                    sSQL = "Delete from uploadtable where sysID=" & Val(arrangeArray(k))
                    ExecuteDatabase(sSQL, False)
                Next

                ' FLUSH PRIVILEGES runs only on this final-remainder path, not after the in-loop
                ' batch sends.
                sSQL = "FLUSH PRIVILEGES"
                ExecuteDatabase(sSQL, False)
                headerDataSet.Tables.Clear()
            End If
        Catch ex As Exception
            ' NoTried is shared across the recursive calls, so at most nine retries follow the
            ' first failure, each after a one-second pause.
            NoTried = NoTried + 1
            If NoTried < 10 Then
                dataUploadStarted = False
                SendSMSProcess.Text = "Connection timeout...retrying " & NoTried.ToString & " time(s)"
                System.Threading.Thread.Sleep(1000)
                Application.DoEvents()
                ' The form is disposed before recursing because the retry creates its own. Finally
                ' disposes this one again afterwards.
                SendSMSProcess.Dispose()
                Call goUploadData()
                ' The counter is reset once the recursive retry returns, whatever its outcome.
                NoTried = 0
                Exit Sub
            End If
            ' This runs only when no retry is made, so the counter is reset and the message
            ' below is shown once.
            NoTried = 0

            If Me.DontShowProgressBar = False Then MessageBox.Show("Upload was not successful,please try again later", "connection error")
            GrabError(ex.Message, "goUploadData")
        Finally
            ' Resetting DontShowProgressBar makes the hidden-progress option apply to a single
            ' call only.
            Me.DontShowProgressBar = False
            dataUploadStarted = False
            SendSMSProcess.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Returns the number of message units, computed as the unit count per message times the number
    ''' of recipients. For example, "a,b,c" with getWholeWord giving 2 returns 6. If either input is
    ''' empty, it returns OpenWorkBook("") instead.
    ''' </summary>
    Public Function getBlastValue(ByVal mobile As String, ByVal Message As String) As Long
        If mobile = "" Or Message = "" Then
            Return OpenWorkBook("")
        End If

        ' Split counts every comma-separated entry, including empty ones, so "a,,b" counts as
        ' three recipients.
        Dim MobileArray() As String = mobile.Split(",")
        Dim msg As String = getWholeWord(Message)
        ' A per-message value of 0 or a non-numeric value is treated as one unit.
        Return IIf(Val(msg) = 0, 1, msg) * MobileArray.Length
    End Function

    Public Sub goCheckReseller(Optional ByVal IsBackGround As Boolean = False)
        ' Nothing is checked or downloaded without a working internet connection.
        If IsInternetConnected("www.smsvendor.example") = False Then Exit Sub
        Dim SQL As String = "Select rMobileContacts from config where rCompanyWebSite='' Or rCompanyAddress='' Or " & _
                "rCompanyEmail='' Or rCompanyName=''"
        ' The download is skipped if any config row has a blank web site, address, email or
        ' company name. It runs only when those fields are filled or config has no rows.
        If HasRows(SQL) = True Then Exit Sub

        goDownloadReseller(IsBackGround)
    End Sub

    Friend Function goDownloadReseller(Optional ByVal IsBackGround As Boolean = False) As Boolean
        Try
            Dim smsReseller As mitatiasmsBlast = MakeSoapLink()

            Dim ajaxreport As New ResellerManagement
            ' The request object is sent with the reseller code, and the service's reply replaces
            ' it.
            ajaxreport.isActivateClient = True
            ajaxreport.resellerCode = ResellerPackage
            ajaxreport = smsReseller.getReseller(ajaxreport)

            Dim returnText As String = ExtractResult(ajaxreport.messageReport)
            ' An extracted result of 1 means the service accepted the request. Any other text is
            ' treated as an error message.
            If Val(returnText) = 1 Then
                Dim SQLCode As String
                ShowReseller = IIf(Val(ajaxreport.showResellerModule) = 1, True, False)

                'Generate SQL Code for activate client
                SQLCode = "Update config Set raccountName=" & addbackslash(ajaxreport.paaccountName, NorvinixFunctions.DBType.DBString, False) & ",raccountNumber=" & _
                        addbackslash(ajaxreport.paaccountNumber, NorvinixFunctions.DBType.DBString, False) & ",rbankBranch=" & addbackslash(ajaxreport.pabankBranch, NorvinixFunctions.DBType.DBString, False) & ","

                SQLCode &= "rbankName=" & addbackslash(ajaxreport.pabankName, NorvinixFunctions.DBType.DBString, False) & ",rMessage=" & addbackslash(ajaxreport.paMessage, NorvinixFunctions.DBType.DBString, False) & _
                    ",rCompanyName=" & addbackslash(ajaxreport.companyName, NorvinixFunctions.DBType.DBString, False) & ",rMobileContacts=" & _
                        addbackslash(ajaxreport.mobileNumber, NorvinixFunctions.DBType.DBString, False) & ",rCompanyWebSite=" & addbackslash(ajaxreport.companywebSite, NorvinixFunctions.DBType.DBString, False) & ","

                SQLCode &= "rCompanyAddress=" & addbackslash(ajaxreport.companyAddress, NorvinixFunctions.DBType.DBString, False) & _
                    ",rCompanyEmail=" & addbackslash(ajaxreport.emailAddress, NorvinixFunctions.DBType.DBString, False) & ",rqty=" & addbackslash(ajaxreport.ptqty, NorvinixFunctions.DBType.DBString, False) & _
                        ",ramt=" & addbackslash(ajaxreport.ptamt, NorvinixFunctions.DBType.DBString, False) & ",ShowReseller=" & Val(ajaxreport.showResellerModule) & _
                    ",CurName=" & addbackslash(ajaxreport.pacurrencyName, NorvinixFunctions.DBType.DBString, False)
                ' The And operator evaluates both sides, so the update runs even in background
                ' mode. Only the warning is suppressed there.
                If ExecuteDatabase(SQLCode, False) = False And IsBackGround = False Then
                    MessageBox.Show("Your account was not setup properly,you may try later with activate interface", "Ok")
                End If

                'Saving reseller set up company details and pictures that should be displayed
                If Trim(ajaxreport.splashScreen) <> "" Then
                    ' The splash and about images arrive as base64 text and are written as JPEG
                    ' files beside the executable.
                    Base64Decode(Application.StartupPath & "\smssplash.jpg", ajaxreport.splashScreen)
                End If

                If Trim(ajaxreport.aboutusScreen) <> "" Then
                    Base64Decode(Application.StartupPath & "\smsaboutus.jpg", ajaxreport.aboutusScreen)
                End If
                Return True
            End If

            ' In background mode a refusal is silent. Otherwise the service's text is shown.
            If IsBackGround = False Then MessageBox.Show(returnText, "Connection Closed!")
            Return False
        Catch ex As Exception
            ' Any exception, including a failed SOAP call, is reported only as False.
            Return False
        End Try
    End Function

    Public Function CreateDatabase(ByVal SQLScript As String, ByVal Server_name As String, ByVal Database As String, _
            Optional ByVal UserId As String = "", Optional ByVal Password As String = "", _
            Optional ByVal PlzWaitBtn As PleaseWait = Nothing, Optional ByVal ProgressBarTool As ProgressBar = Nothing, _
            Optional ByVal Seperator As String = ";", Optional ByVal FProcess As Boolean = True) As Boolean

        ' An empty script returns the default value False without touching the database.
        If SQLScript = "" Then Exit Function
        Try
            If Not PlzWaitBtn Is Nothing Then PlzWaitBtn.Start = True

            'Generate connection string for creating database
            'It's assumed that user has access right for creating database
            If FProcess Then
                ' FProcess selects the database-creation connection string. It is used for the
                ' first three statements, after which the loop switches to the normal one.
                _ConnectionString = DatabaseCreationConString(Server_name, Database, UserId, Password)
            Else
                _ConnectionString = GenConnString(Server_name, Database, UserId, Password)
            End If

            If Not PlzWaitBtn Is Nothing Then
                PlzWaitBtn.ShowEngine = True
                PlzWaitBtn.Visible = True
            End If

            ' Foreign key checks are switched off for the transaction so that tables can be
            ' created in any order.
            ExecuteTrans("SET @OLD_FOREIGN_KEY_CHECKS=@@FOREIGN_KEY_CHECKS, FOREIGN_KEY_CHECKS=0;", TransType.BeginTransaction)
            ' The script is split on the separator text. A separator inside a string literal would
            ' therefore split that statement too.
            Dim x As String() = Split(SQLScript, Seperator)
            Dim NbOfLine As Integer = 0
            NbOfLine = x.Length
            If Not ProgressBarTool Is Nothing Then ProgressBarTool.Visible = True

            Dim CurrentSQL As String = ""
            Dim i As Integer
            For i = 0 To x.Length - 1
                ' Progress is a percentage of pieces already started. With 40 pieces, i = 10 sets
                ' the bar to 25.
                If Not ProgressBarTool Is Nothing Then ProgressBarTool.Value = (i / NbOfLine) * 100

                ' From the fourth piece onward (i > 2), the normal connection string is used. It
                ' is reassigned on every later iteration.
                If i > 2 Then _ConnectionString = GenConnString(Server_name, Database, UserId, Password)
                ' Empty pieces, such as the one after a trailing ";", are skipped.
                If x(i) <> "" Then ExecuteTrans(x(i), TransType.SQLExecution)
            Next

            ExecuteTrans("", TransType.CommitTransaction)
            'Database creation went successful
            If Not ProgressBarTool Is Nothing Then ProgressBarTool.Visible = False
            If Not PlzWaitBtn Is Nothing Then PlzWaitBtn.Start = False
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Try
                ' The rollback is attempted, and any error it raises is swallowed so the original
                ' error message survives.
                ExecuteTrans("", TransType.RollbackTransaction)
            Catch ex1 As Exception
            End Try

            ' The shared ConnectionString is overwritten with the error message, and False is
            ' returned.
            ConnectionString = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Controls whose Tag holds more than one character are treated as columns named by the Tag.
    ''' AccessibleName "0" marks quoted text, and any other number marks a numeric value. With the
    ''' insert flag True it returns an INSERT statement; otherwise it returns an UPDATE followed by
    ''' the given where clause.
    ''' </summary>
    Public Function GenerateSQL(ByVal _frm As Control, ByVal _TableName As String, ByVal _WhereClause4Update As String, Optional ByVal _InsertOrUpdate_True_4_Insert As Boolean = True) As String
        Try
            MakeNext()
            Dim findDate As DateTimePicker
            Dim value As String
            Dim tmpDate() As String
            Dim tmpTime As TimeSpan
            Dim chTime As Date
            Dim rdController As RadioButton
            Dim chController As CheckBox
            Dim IsNorvinixDateField As Boolean
            Dim IsFlaggedField As Boolean
            Dim numericValue As Decimal
            For Each txt In _frm.Controls
                If Len(txt.Tag) > 1 Then
                    value = ""
                    'We are entering field name and constraining
                    If Len(txt.AccessibleName) = 0 Then txt.AccessibleName = "0"

                    ' For a time-only picker, TimeSpan.ToString gives "hh:mm:ss.fffffff", and
                    ' splitting on "." keeps "hh:mm:ss". For example, 09:30:15.5 becomes
                    ' "09:30:15".
                    If TypeOf txt Is DateTimePicker And IsDate(txt.Text) Then
                        findDate = txt
                        If findDate.Format = DateTimePickerFormat.Time Then
                            chTime = findDate.Value
                            tmpTime = chTime.TimeOfDay
                            tmpDate = tmpTime.ToString.Split(".")
                            value = tmpDate(0)
                        Else
                            value = Format(findDate.Value, "yyyy-MM-dd")
                        End If

                    ElseIf TypeOf txt Is RadioButton Then
                        rdController = txt
                        value = IIf(rdController.Checked = True, "1", "0")
                    ElseIf TypeOf txt Is CheckBox Then
                        chController = txt
                        value = IIf(chController.Checked = True, "1", "0")
                    ElseIf FindObjectProp(txt, "NorvinixDateTimeUniqueName", FindTypeOption.TextOption) = True Then
                        ' An empty custom date field is stored as the zero date "0000-00-00".
                        value = IIf(txt.Text <> "", txt.Text, "0000-00-00")
                    ElseIf Boolean.TryParse(GetObjectProp(txt, "UndoCurrencyFormat", FindTypeOption.TextOption), IsNorvinixDateField) AndAlso IsNorvinixDateField Then
                        ' Currency-formatted text loses its grouping commas, so "1,250.00" becomes
                        ' "1250.00".
                        value = txt.Text.Replace(",", "")
                    Else
                        IsFlaggedField = False
                        Boolean.TryParse(GetObjectProp(txt, "EncryptPassword", FindTypeOption.TextOption), IsFlaggedField)
                        ' Passwords are encrypted only when inserting. When updating, the field
                        ' falls through to the file-path check.
                        If IsFlaggedField = True And _InsertOrUpdate_True_4_Insert = True Then
                            value = PasswordEncrypt(txt.Text)
                        Else
                            ' TryParse resets IsFlaggedField to False when the property text is
                            ' not a Boolean, so the password flag cannot leak into this test.
                            Boolean.TryParse(GetObjectProp(txt, "HoldingFilePath", FindTypeOption.TextOption), IsFlaggedField)
                            If IsFlaggedField Then
                                value = txt.Text.Replace("\", "\\")
                            ElseIf (_TypeOfDatabase = DataBaseTypes.db_ODBC3_5 Or _TypeOfDatabase = DataBaseTypes.db_ODBC5_1) And Convert.ToInt16(txt.AccessibleName) = 0 Then
                                ' MySQL reads a backslash as an escape, so it is doubled there;
                                ' SQL Server Compact keeps the text as typed.
                                value = txt.Text.Replace("\", "\\")
                            Else
                                value = txt.Text
                            End If
                        End If
                    End If
                    ' Single quotes are doubled for every value before it is placed in the
                    ' statement.
                    value = value.Replace("'", "''")

                    ' A non-numeric AccessibleName makes Convert.ToInt16 throw, which makes the
                    ' whole method return "".
                    If Convert.ToInt16(txt.AccessibleName) Then
                        'Handling numeric value
                        If Trim(value) = "" Then value = "0"
                        ' Numbers are parsed and written in invariant culture, so "1,250.5"
                        ' becomes 1250.5. Text that is not a number is written as a quoted string
                        ' instead.
                        If Decimal.TryParse(Trim(value), NumberStyles.Float Or NumberStyles.AllowThousands, CultureInfo.InvariantCulture, numericValue) Then
                            value = numericValue.ToString(CultureInfo.InvariantCulture)
                        Else
                            value = "'" & value.Replace("\", "\\") & "'"
                        End If
                        If _InsertOrUpdate_True_4_Insert Then
                            dev1 += txt.Tag & ","
                            dev2 += value & ","
                        Else
                            SQL += txt.Tag & " =" & value & ","
                        End If
                    Else
                        If _InsertOrUpdate_True_4_Insert Then
                            dev1 += txt.Tag & ","
                            dev2 += "'" & value & "',"
                        Else
                            SQL += txt.Tag & " ='" & value & "' ,"
                        End If
                    End If
                End If
                ' Container controls are passed to GenerateSQLB so that their nested fields are
                ' handled as well.
                If txt.HasChildren Then GenerateSQLB(txt, _TableName, _WhereClause4Update, _InsertOrUpdate_True_4_Insert)
            Next

            If _InsertOrUpdate_True_4_Insert Then
                dev1 = dev1.Trim
                dev2 = dev2.Trim
                ' Substring removes each trailing comma, turning "a,b," into "( a,b ) Values
                ' (...)". With no tagged controls, Substring(0, -1) throws and the method returns
                ' "".
                SQL = "( " & dev1.Substring(0, dev1.Length - 1) & " ) Values (" & dev2.Substring(0, dev2.Length - 1) & " )"
            End If
            SQL = SQL.Trim

            If _InsertOrUpdate_True_4_Insert Then
                SQL = "Insert Into " & _TableName & " " & SQL
            Else
                ' After Trim, the last character of SQL is the trailing comma from the final
                ' column, so it is removed before the where clause is added.
                SQL = "Update " & _TableName & " set " & SQL.Substring(0, SQL.Length - 1) & " " & _WhereClause4Update
            End If
            GenerateSQL = SQL
        Catch ex As Exception
            ' The error text is stored through the class's default property with an empty key, and
            ' an empty statement is returned.
            Me("") = ex.Message
            Return ""
        End Try
    End Function

    
End Class
