Imports System.Data.OleDb
Imports System.Data.SqlServerCe
Imports System.Data.SqlClient
Imports System.Data.Odbc
Imports System.Data.OracleClient
Imports System.Math
Imports System.Windows.Forms


Partial Public Class NorvinixFunctions

    Public Function addbackslash(ByVal svalue As String, Optional ByVal stype As Short = 0, Optional ByVal addcomma As Boolean = False) As String
        ' If name is empty
        ' add double ''
        Try
            If svalue = "" Then
                'if stype is DBString add ''
                If stype = DBType.DBString Then
                    Return "''" & IIf(addcomma, ",", "")
                ElseIf stype = 2 Then
                    Return "0000-00-00" & IIf(addcomma, ",", "")
                Else
                    Return "0" & IIf(addcomma, ",", "")
                End If
            Else
                If stype = DBType.DBString Then
                    If _TypeOfDatabase = DataBaseTypes.db_ACCESS Or _TypeOfDatabase = DataBaseTypes.db_MSSQL Then
                        Return ("'" & svalue.Replace("'", "''") & "'") & IIf(addcomma, ",", "")
                    ElseIf _TypeOfDatabase = DataBaseTypes.db_ODBC3_5 Or _TypeOfDatabase = DataBaseTypes.db_ODBC5_1 Then
                        Return ("'" & svalue.Replace("\", "\\").Replace("'", "''") & "'") & IIf(addcomma, ",", "")
                    Else
                        Return ("'" & svalue.Replace("'", "''") & "'") & IIf(addcomma, ",", "")
                    End If
                ElseIf stype = 2 Then
                    If _TypeOfDatabase = DataBaseTypes.db_ACCESS Or _TypeOfDatabase = DataBaseTypes.db_MSSQL Then
                        svalue = Format(CDate(svalue), "MM/dd/yyyy")
                        Return ("'" & svalue.Replace("'", "''") & "'") & IIf(addcomma, ",", "")

                    Else
                        svalue = Format(CDate(svalue), "yyyy-MM-dd")
                        Return ("'" & svalue.Replace("'", "\'") & "'") & IIf(addcomma, ",", "")

                    End If


                End If
                Return Val(svalue) & IIf(addcomma, ",", "")
            End If
        Catch ex As Exception
            Return "''" & IIf(addcomma, ",", "")
        End Try
    End Function

    Public Sub LoadTableStructure(ByRef grdStructure As System.Windows.Forms.DataGridView, ByVal SQLStructure As String)
        Dim UploadTableSql As String

        Try
            UploadTableSql = ""

            If SQLStructure = "" Then Exit Sub

            Dim mydataset As DataSet = DataSetData(SQLStructure)
            If mydataset.Tables(0).Columns.Count = 0 Then
                mydataset.Dispose()


                Exit Sub
            Else
                grdStructure.ColumnCount = mydataset.Tables(0).Columns.Count
                'add row
                grdStructure.RowCount = 1
                For i As Short = 0 To mydataset.Tables(0).Columns.Count - 1
                    With grdStructure
                        .Columns(i).HeaderText = mydataset.Tables(0).Columns(i).ColumnName
                        .Columns(i).Tag = mydataset.Tables(0).Columns(i).DataType.Name

                    End With


                Next
                mydataset.Dispose()
            End If

        Catch ex As Exception
            MessageBox.Show("Error Occured Please Try Again", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Public Function GetTypeFormat(ByVal TypeName As String, ByVal TypeValue As String) As String
        'If name is empty
        'add double ''

        GetTypeFormat = ""

        If TypeName = "Int16" Or TypeName = "Int32" Or TypeName = "Int64" Or TypeName = "Double" Then
            GetTypeFormat = Val(TypeValue)
        ElseIf TypeName = "String" Then
            GetTypeFormat = addbackslash(TypeValue)
        ElseIf TypeName = "DateTime" Then
            Dim d As Date
            If IsDate(TypeValue) Then d = CDate(TypeValue) Else d = Now
            GetTypeFormat = "'" & Format(d, "yyyy-MM-dd") & "'"
        ElseIf TypeName = "TimeSpan" Then
            Dim dateObj As New DateTimePicker
            dateObj.Format = DateTimePickerFormat.Time
            Dim objTime As TimeSpan
            Try
                dateObj.Value = Today.Add(CDate(TypeValue).TimeOfDay)
            Catch ex As Exception
                dateObj.Value = Now
            End Try
            objTime = dateObj.Value.TimeOfDay
            Dim splitTime() As String
            splitTime = objTime.ToString.Split(".")
            GetTypeFormat = "'" & splitTime(0) & "'"
        End If
    End Function
    Sub RefundMoney(ByVal wx As String, ByVal uniquec As String, ByVal userN As String, ByVal passW As String)
        Try
            ExecuteSQL("Insert into refundmoney (Qty,UniqueCode,username,Wpassword) values (" & addbackslash(wx) & "," & addbackslash(uniquec) & "," & addbackslash(userN) & "," & addbackslash(passW) & ")")

        Catch ex As Exception
        End Try
    End Sub
    Function checkEntrymobile() As Boolean
        Return HasRows("Select sysID from addressbook where MobileNumbers =" & addbackslash(AddressBook.txtMobileNos.Text.Trim) & "  And GroupID=" & Val(AddressBook.txtGruopID.Text))

    End Function
    Public Function GoSaveDraftMsg(ByVal Msg As String, ByVal MobileNO As String, ByVal Senders As String, ByVal StatusMsg As String, ByVal TransCode As String, ByVal portName As String, ByVal msgtype As String, ByVal gTransCode As String, ByVal xReportLocation As String) As Boolean
        Dim sSQL As String
        Dim sSQLx As String
        Dim TransCodeRND As String
        Try
            'Set up the insert SQL
redo:

            sSQLx = ""
            TransCodeRND = ""

            TransCodeRND = GenerateRNDCode(True, True) & GenerateUniqueCode() & GenerateRNDCode(True, True) & GenerateUniqueCode()
            sSQLx = "select Status from Draft where sysid=" & addbackslash(TransCodeRND)
            If HasRows(sSQLx) Then
                GoTo redo
            Else
                sSQL = "Insert Into Draft (GSM,SenderName,MessageBody,DateSaved,TimeSave,Status, ReportLocation,UserID,portName,msgType,TransCode,GTransCode,sysID,SendAttempt) VALUES (" & addbackslash(MobileNO) & "," & addbackslash(Senders) & "," & addbackslash(Msg) & ",now(),now()," & addbackslash(StatusMsg) & "," & addbackslash(xReportLocation) & "," & CLVar.UserID.ToString() & "," & addbackslash(portName) & "," & addbackslash(msgtype) & "," & addbackslash(TransCode) & "," & addbackslash(gTransCode) & "," & addbackslash(TransCodeRND) & ",0)"
                If _TypeOfDatabase = DataBaseTypes.db_ODBC3_5 Or _TypeOfDatabase = DataBaseTypes.db_ODBC5_1 Then
                    sSQL = "Insert Into Draft (GSM,SenderName,MessageBody,DateSaved,TimeSave,Status, ReportLocation,UserID,portName,msgType,TransCode,GTransCode,sysID,SendAttempt) VALUES (" & addbackslash(MobileNO) & "," & addbackslash(Senders) & "," & addbackslash(Msg) & ",date(now()),time(now())," & addbackslash(StatusMsg) & "," & addbackslash(xReportLocation) & "," & CLVar.UserID.ToString() & "," & addbackslash(portName) & "," & addbackslash(msgtype) & "," & addbackslash(TransCode) & "," & addbackslash(gTransCode) & "," & addbackslash(TransCodeRND) & ",0)"

                End If
                If _TypeOfDatabase = DataBaseTypes.db_MSSQL Or _TypeOfDatabase = DataBaseTypes.SQL_Server_Compact_Edition Then
                    sSQL = "Insert Into Draft (GSM,SenderName,MessageBody,DateSaved,TimeSave,Status, ReportLocation,UserID,portName,msgType,TransCode,GTransCode,sysID,SendAttempt) VALUES (" & addbackslash(MobileNO) & "," & addbackslash(Senders) & "," & addbackslash(Msg) & ",getdate(),getdate()," & addbackslash(StatusMsg) & "," & addbackslash(xReportLocation) & "," & CLVar.UserID.ToString() & "," & addbackslash(portName) & "," & addbackslash(msgtype) & "," & addbackslash(TransCode) & "," & addbackslash(gTransCode) & "," & addbackslash(TransCodeRND) & ",0)"

                End If

                ExecuteSQL(sSQL)
                GoSaveDraftMsg = True
            End If
        Catch ex As Exception
            Me("GoSaveDraftMsg::: SMS CENTER ") = ex.Message
            GoSaveDraftMsg = False
        End Try


    End Function
    Public Sub GrantSystemAccess()
        Dim SQL As String = ""
        Dim sCHeck As String = ""
        Dim compList As New CheckedListBox

        compList.Items.AddRange(GetNetworkComputers.Split(";"))
        Try
            Dim x As Integer

            For x = 0 To compList.Items.Count - 1
                sCHeck = compList.Items(x)

                SQL = "SELECT USER from mysql.user where user=" & addbackslash(LocaldbUsername) & " and host=" & addbackslash(sCHeck)
                If HasRows(SQL) = False Then
                    SQL = "Insert into mysql.user ( host, user, password, select_priv, insert_priv, update_priv, delete_priv,  create_priv, drop_priv, reload_priv, shutdown_priv, process_priv,  file_priv, grant_priv, references_priv, index_priv, alter_priv , ssl_type, ssl_cipher, x509_issuer, x509_subject) values ( " & addbackslash(sCHeck) & "," & addbackslash(LocaldbUsername) & ", PASSWORD(" & addbackslash(LocaldbPassword) & "), 'Y', 'Y', 'Y', 'Y', 'Y', 'N', 'N', 'N', 'N', 'N', 'N', 'N', 'N', 'N' ,' ','p','p','p' )"
                    ExecuteDatabase(SQL, False)
                    ExecuteDatabase("flush privileges", False)
                End If
                Application.DoEvents()


            Next
        Catch ex As Exception

        End Try


    End Sub
    Friend Function SaveMessageInbox(ByVal Message As String, ByVal mobile As String, ByVal transCode As String) As Boolean
        Dim sSQL As String = "insert into  intbound ( Message, Mobile, transCode, DateSent,TimeSent) values (" & addbackslash(Message, , True) & addbackslash(mobile, , True) & addbackslash(transCode) & ",date(),time())"
        If _TypeOfDatabase = DataBaseTypes.SQL_Server_Compact_Edition Or _TypeOfDatabase = DataBaseTypes.db_MSSQL Then
            sSQL = "insert into  intbound ( Message, Mobile, transCode, DateSent,TimeSent) values (" & addbackslash(Message, , True) & addbackslash(mobile, , True) & addbackslash(transCode) & ",getdate(),getdate())"
        End If

        If _TypeOfDatabase = DataBaseTypes.db_ODBC3_5 Or _TypeOfDatabase = DataBaseTypes.db_ODBC5_1 Then
            sSQL = "insert into  intbound ( Message, Mobile, transCode, DateSent,TimeSent) values (" & addbackslash(Message, , True) & addbackslash(mobile, , True) & addbackslash(transCode) & ",date(now())" & ",time(now()))"
        End If
        Return ExecuteSQL(sSQL)
    End Function
    Public Function SaveInTempTable(ByVal TableName As String, ByVal DbType As Integer, ByVal dbUID As String, ByVal ExtraSQL As String) As Boolean
        Dim sSQL As String
        sSQL = ("Insert into uploadtable(TableName,DbType,dbUID,ExtraSQL) VALUES (" & addbackslash(TableName) & "," & DbType & "," & addbackslash(dbUID) & "," & addbackslash(ExtraSQL) & ")")
        Return ExecuteDatabase(sSQL, False)

    End Function
    Public Function getSingleValue() As String
        Return getSingleValue(_CommandText)
    End Function
    Public Function getSingleValue(ByVal SQLScript As String) As String
        Dim ds As DataSet = DataSetData(SQLScript)
        Try
            If Not (ds Is Nothing) AndAlso ds.Tables(0).Rows.Count > 0 Then
                getSingleValue = IIf(ds.Tables(0).Rows(0).Item(0) Is DBNull.Value, "", ds.Tables(0).Rows(0).Item(0).ToString)
            Else
                getSingleValue = ""
            End If
        Catch ex As Exception
            getSingleValue = ""
        End Try

    End Function

    Public Function getSingleValue(ByVal SQLScript As String, ByVal connectionstring As String) As String
        Dim ds As DataSet = DataSetData(SQLScript, connectionstring, _TypeOfDatabase)
        Try
            If Not (ds Is Nothing) AndAlso ds.Tables(0).Rows.Count > 0 Then
                getSingleValue = IIf(ds.Tables(0).Rows(0).Item(0) Is DBNull.Value, "", ds.Tables(0).Rows(0).Item(0).ToString)
            Else
                getSingleValue = ""
            End If
        Catch ex As Exception
            getSingleValue = ""
        End Try

    End Function
    Public Function getSingleValue(ByVal SQLScript As String, ByVal sconnectionstring As String, ByVal dbtableType As DataBaseTypes) As String
        Dim ds As DataSet = DataSetData(SQLScript, sconnectionstring, dbtableType)
        Try
            If Not (ds Is Nothing) AndAlso ds.Tables(0).Rows.Count > 0 Then
                getSingleValue = IIf(ds.Tables(0).Rows(0).Item(0) Is DBNull.Value, "", ds.Tables(0).Rows(0).Item(0).ToString)
            Else
                getSingleValue = ""
            End If
        Catch ex As Exception
            getSingleValue = ""
        End Try
    End Function
    Public Function JustAValue(ByVal SQLScript As String) As String
        JustAValue = getSingleValue(SQLScript)
    End Function
    Public Function HasRows() As Boolean
        HasRows = HasRows(_CommandText)
    End Function
    Public Function HasRows(ByVal SQL As String) As Boolean

        Dim ds As DataSet = DataSetData(SQL)
        Try
            If Not (ds Is Nothing) AndAlso ds.Tables(0).Rows.Count > 0 Then
                HasRows = True
            Else
                HasRows = False
            End If
        Catch ex As Exception

            HasRows = False
        End Try
    End Function
    Public Function SingleValue() As String
        Return getSingleValue(_CommandText)
    End Function
    Public Function SingleValue(ByVal SQLScript As String) As String
        Return getSingleValue(SQLScript)
    End Function

    Public Function DataSetDataTable(ByVal SQLCommandText As String) As DataTable
        Return DataSetDataTable(SQLCommandText, _ConnectionString, _TypeOfDatabase)
    End Function

    Public Function DataSetDataTable(ByVal SQLCommandText As String, ByVal TabledbType As DataBaseTypes) As DataTable
        Return DataSetDataTable(SQLCommandText, _ConnectionString, TabledbType)
    End Function

    Public Function DataSetDataTable(ByVal SQLCommandText As String, ByVal __ConnectionString As String, ByVal TabledbType As DataBaseTypes) As DataTable
        Try
            Dim mydataTable As New DataTable
            If SQLCommandText = "" Or __ConnectionString = "" Then
                Me("") = "No SQL statment or connection String"
                Return mydataTable
            End If
            If TabledbType = DataBaseTypes.db_ACCESS Then
                Dim adapter As New OleDbDataAdapter(SQLCommandText, __ConnectionString)
                adapter.Fill(mydataTable)
            ElseIf TabledbType = DataBaseTypes.SQL_Server_Compact_Edition Then
                Dim adapter As New SqlCeDataAdapter(SQLCommandText, __ConnectionString)
                adapter.Fill(mydataTable)
            ElseIf TabledbType = DataBaseTypes.db_Oracle Then
                Dim adapter As New OracleClient.OracleDataAdapter(SQLCommandText, __ConnectionString)
                adapter.Fill(mydataTable)
            ElseIf TabledbType = DataBaseTypes.db_MSSQL Then
                Dim adapter As New SqlClient.SqlDataAdapter(SQLCommandText, __ConnectionString)
                adapter.Fill(mydataTable)

            ElseIf TabledbType = DataBaseTypes.db_ODBC3_5 Or TabledbType = DataBaseTypes.db_ODBC5_1 Or TabledbType = DataBaseTypes.db_DSN Then
                Dim adapter As New Odbc.OdbcDataAdapter(SQLCommandText, __ConnectionString)
                adapter.Fill(mydataTable)

            End If
            Return mydataTable
        Catch ex As Exception
            SaveInitialError(ex.Message & vbNewLine & Now.ToLocalTime.ToString())
            Me("DataSetDataTable:::" & SQLCommandText) = ex.Message

            Return Nothing
        End Try
    End Function
    Public Function DataSetData() As DataSet
        Return DataSetData(_CommandText, _ConnectionString, _TypeOfDatabase)
    End Function
    Public Function DataSetData(ByVal SQLCommandText As String) As DataSet
        Return DataSetData(SQLCommandText, _ConnectionString, _TypeOfDatabase)
    End Function
    Public Function DataSetData(ByVal SQLCommandText As String, ByVal TabledbType As DataBaseTypes) As DataSet
        Return DataSetData(SQLCommandText, _ConnectionString, TabledbType)
    End Function

    Public Function DataSetData(ByVal SQLCommandText As String, ByVal __ConnectionString As String, ByVal TabledbType As DataBaseTypes) As DataSet
        Try
            Dim mydataTable As New DataSet
            If SQLCommandText = "" Or __ConnectionString = "" Then
                Me("") = "No SQL statment or connection String"
                Return mydataTable
            End If
            If TabledbType = DataBaseTypes.db_ACCESS Then
                Dim adapter As New OleDbDataAdapter(SQLCommandText, __ConnectionString)
                adapter.Fill(mydataTable, "Table")
            ElseIf TabledbType = DataBaseTypes.SQL_Server_Compact_Edition Then
                Dim adapter As New SqlCeDataAdapter(SQLCommandText, __ConnectionString)
                adapter.Fill(mydataTable)
            ElseIf TabledbType = DataBaseTypes.db_Oracle Then
                Dim adapter As New OracleClient.OracleDataAdapter(SQLCommandText, __ConnectionString)
                adapter.Fill(mydataTable, "Table")
            ElseIf TabledbType = DataBaseTypes.db_MSSQL Then
                Dim adapter As New SqlClient.SqlDataAdapter(SQLCommandText, __ConnectionString)
                adapter.Fill(mydataTable, "Table")

            ElseIf TabledbType = DataBaseTypes.db_ODBC3_5 Or TabledbType = DataBaseTypes.db_ODBC5_1 Or TabledbType = DataBaseTypes.db_DSN Then
                Dim adapter As New Odbc.OdbcDataAdapter(SQLCommandText, __ConnectionString)
                adapter.Fill(mydataTable, "Table")

            End If
            Return mydataTable
        Catch ex As Exception
            SaveInitialError(ex.Message & vbNewLine & Now.ToLocalTime.ToString())
            Me(SQLCommandText) = ex.Message

            Return Nothing
        End Try
    End Function

End Class
