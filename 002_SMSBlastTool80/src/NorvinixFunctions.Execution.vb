' Runs SQL against the database type chosen by CLVar._TypeOfDatabase, with one branch per
' provider: Access through OleDb, MySQL drivers or a DSN through Odbc, Oracle, SQL Server and SQL
' Server Compact. Every method reads the shared CLVar._ConnectionString, which GenConnString or
' DatabaseCreationConString fill from server, database and credential values. ExecuteSQL and
' ExecuteDatabase open and dispose their own connection for each statement. ExecuteTrans and
' ExecuteTransSetOff keep one connection and command in CLVar fields across calls, so callers must
' go Begin, then statements, then Commit or Rollback. GetTables builds a connection string when
' needed and passes the provider's table list to GenerateTbl.
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports System.Data.SqlClient

Partial Public Class NorvinixFunctions

    ''' <summary>
    ''' Keeps a transaction open across several calls, with the connection and command held in CLVar
    ''' fields. Only one such transaction can be in progress at a time. Any TransType other than
    ''' Begin, Commit or Rollback runs _CommandText inside the open transaction. For the MySQL
    ''' branch, foreign key checks are off for the whole transaction.
    ''' </summary>
    Public Sub ExecuteTransSetOff(ByVal _CommandText As String, ByVal _TransType As TransType)
        If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ACCESS Then
            If _TransType = TransType.BeginTransaction Then
                ' On Begin the text is only placed in the new command and is not executed. A later
                ' call with a statement TransType runs the statements.
                CLVar.OleDb = New OleDb.OleDbConnection(CLVar._ConnectionString)
                CLVar.OleCmd = New OleDb.OleDbCommand(_CommandText, CLVar.OleDb)
                CLVar.OleDb.Open()
                ' Snapshot isolation is requested here. The Oracle and SQL Server branches use the
                ' provider's default level.
                CLVar.OleCmd.Transaction = CLVar.OleDb.BeginTransaction(IsolationLevel.Snapshot)
            ElseIf _TransType = TransType.CommitTransaction Then
                ' Commit and Rollback go through the transaction object, so _CommandText is
                ' ignored on these calls.
                CLVar.OleCmd.Transaction.Commit()
            ElseIf _TransType = TransType.RollbackTransaction Then
                CLVar.OleCmd.Transaction.Rollback()
            Else
                ' Needs an earlier Begin on this branch, so that OleCmd and its Transaction exist.
                CLVar.OleCmd.CommandText = _CommandText
                CLVar.OleCmd.ExecuteNonQuery()
            End If
            ' The connection is released only at Commit or Rollback. Statement calls in between
            ' leave it open.
            If _TransType = TransType.CommitTransaction Or _TransType = TransType.RollbackTransaction Then
                CLVar.OleCmd.Dispose()
                CLVar.OleDb.Dispose()
            End If
        ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 Or _
            CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Or _
            CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_DSN Then
            If _TransType = TransType.BeginTransaction Then
                ' The command object is not created here. CLVar.OleCmdODBC must already exist, and
                ' only its Connection is replaced.
                CLVar.OleDbODBC = New Odbc.OdbcConnection(CLVar._ConnectionString)
                CLVar.OleCmdODBC.Connection = CLVar.OleDbODBC
                CLVar.OleDbODBC.Open()
                ' The transaction is started by SQL text in the server session, so no
                ' OdbcTransaction object exists. Commit and Rollback are later sent as text too.
                CLVar.OleCmdODBC.CommandText = "START TRANSACTION"
                CLVar.OleCmdODBC.ExecuteNonQuery()
                ' Saves the session's current foreign key setting in @OLD_FOREIGN_KEY_CHECKS, then
                ' turns the checks off. Later statements can then fill tables that reference each
                ' other in any order. Commit or Rollback restores the saved setting before it
                ' disposes the connection, which a pool may hand to a later caller.
                CLVar.OleCmdODBC.CommandText = "SET @OLD_FOREIGN_KEY_CHECKS=@@FOREIGN_KEY_CHECKS, FOREIGN_KEY_CHECKS=0"
                CLVar.OleCmdODBC.ExecuteNonQuery()
                ' On this branch the Begin text is optional. For example, Begin with "" only opens
                ' the connection, starts the transaction and turns the checks off.
                If Not _CommandText = "" Then
                    CLVar.OleCmdODBC.CommandText = _CommandText
                    CLVar.OleCmdODBC.ExecuteNonQuery()
                End If
            ElseIf _TransType = TransType.CommitTransaction Then
                CLVar.OleCmdODBC.CommandText = "COMMIT"
                CLVar.OleCmdODBC.ExecuteNonQuery()
            ElseIf _TransType = TransType.RollbackTransaction Then
                CLVar.OleCmdODBC.CommandText = "ROLLBACK"
                CLVar.OleCmdODBC.ExecuteNonQuery()
            Else
                CLVar.OleCmdODBC.CommandText = _CommandText
                CLVar.OleCmdODBC.ExecuteNonQuery()
            End If
            If _TransType = TransType.CommitTransaction Or _TransType = TransType.RollbackTransaction Then
                ' This must run on the same session before Dispose, because
                ' @OLD_FOREIGN_KEY_CHECKS is a session variable and is not visible on any other
                ' connection.
                CLVar.OleCmdODBC.CommandText = "SET FOREIGN_KEY_CHECKS=@OLD_FOREIGN_KEY_CHECKS"
                CLVar.OleCmdODBC.ExecuteNonQuery()
                CLVar.OleCmdODBC.Dispose()
                CLVar.OleDbODBC.Dispose()
            End If
        ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_Oracle Then
            If _TransType = TransType.BeginTransaction Then
                ' As in the Access branch, the Begin text is stored in the command but not run.
                CLVar.OleDbOracle = New OracleClient.OracleConnection(CLVar._ConnectionString)
                CLVar.OleCmdOracle = New OracleClient.OracleCommand(_CommandText, CLVar.OleDbOracle)
                CLVar.OleDbOracle.Open()
                CLVar.OleCmdOracle.Transaction = CLVar.OleCmdOracle.Connection.BeginTransaction()
            ElseIf _TransType = TransType.CommitTransaction Then
                CLVar.OleCmdOracle.Transaction.Commit()
            ElseIf _TransType = TransType.RollbackTransaction Then
                CLVar.OleCmdOracle.Transaction.Rollback()
            Else
                CLVar.OleCmdOracle.CommandText = _CommandText
                CLVar.OleCmdOracle.ExecuteNonQuery()
            End If
            If _TransType = TransType.CommitTransaction Or _TransType = TransType.RollbackTransaction Then
                CLVar.OleCmdOracle.Dispose()
                CLVar.OleDbOracle.Dispose()
            End If
        ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_MSSQL Then
            If _TransType = TransType.BeginTransaction Then
                ' The Begin text is stored and not executed. Statements need separate calls before
                ' Commit or Rollback.
                CLVar.OleDbSQLSERVER = New SqlClient.SqlConnection(CLVar._ConnectionString)
                CLVar.OleCmdSQLSERVER = New SqlClient.SqlCommand(_CommandText, CLVar.OleDbSQLSERVER)
                CLVar.OleDbSQLSERVER.Open()
                CLVar.OleCmdSQLSERVER.Transaction = CLVar.OleCmdSQLSERVER.Connection.BeginTransaction()
            ElseIf _TransType = TransType.CommitTransaction Then
                CLVar.OleCmdSQLSERVER.Transaction.Commit()
            ElseIf _TransType = TransType.RollbackTransaction Then
                CLVar.OleCmdSQLSERVER.Transaction.Rollback()
            Else
                CLVar.OleCmdSQLSERVER.CommandText = _CommandText
                CLVar.OleCmdSQLSERVER.ExecuteNonQuery()
            End If
            If _TransType = TransType.CommitTransaction Or _TransType = TransType.RollbackTransaction Then
                CLVar.OleCmdSQLSERVER.Dispose()
                CLVar.OleDbSQLSERVER.Dispose()
            End If
        End If


    End Sub

    ''' <summary>
    ''' Uses the same Begin, statements, Commit or Rollback order as ExecuteTransSetOff, with state
    ''' in the same CLVar fields, but leaves foreign key checks unchanged. Calls to the two methods
    ''' should not be mixed within one transaction.
    ''' </summary>
    Public Sub ExecuteTrans(ByVal _CommandText As String, ByVal _TransType As TransType)

        If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ACCESS Then
            If _TransType = TransType.BeginTransaction Then
                CLVar.OleDb = New OleDb.OleDbConnection(CLVar._ConnectionString)
                CLVar.OleCmd = New OleDb.OleDbCommand(_CommandText, CLVar.OleDb)
                CLVar.OleDb.Open()
                CLVar.OleCmd.Transaction = CLVar.OleDb.BeginTransaction(IsolationLevel.Snapshot)
            ElseIf _TransType = TransType.CommitTransaction Then
                ' The text is assigned to the command, but only the transaction is committed. The
                ' text itself is not executed.
                CLVar.OleCmd.CommandText = _CommandText
                CLVar.OleCmd.Transaction.Commit()
            ElseIf _TransType = TransType.RollbackTransaction Then
                CLVar.OleCmd.CommandText = _CommandText
                CLVar.OleCmd.Transaction.Rollback()
            Else
                CLVar.OleCmd.CommandText = _CommandText
                CLVar.OleCmd.ExecuteNonQuery()
            End If
            If _TransType = TransType.CommitTransaction Or _TransType = TransType.RollbackTransaction Then
                CLVar.OleCmd.Dispose()
                CLVar.OleDb.Dispose()
            End If
        ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 Or _
            CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Or _
            CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_DSN Then

            If _TransType = TransType.BeginTransaction Then
                CLVar.OleDbODBC = New Odbc.OdbcConnection(CLVar._ConnectionString)
                CLVar.OleCmdODBC.Connection = CLVar.OleDbODBC
                CLVar.OleDbODBC.Open()
                ' Here the ODBC transaction is a provider OdbcTransaction kept in
                ' CLVar.OleCmdODBCTransaction and attached to the command. Unlike in
                ' ExecuteTransSetOff, the Begin text is executed at once and is not checked for
                ' being empty.
                CLVar.OleCmdODBCTransaction = CLVar.OleDbODBC.BeginTransaction()
                CLVar.OleCmdODBC.Connection = CLVar.OleDbODBC
                CLVar.OleCmdODBC.Transaction = CLVar.OleCmdODBCTransaction
                CLVar.OleCmdODBC.CommandText = _CommandText
                CLVar.OleCmdODBC.ExecuteNonQuery()
            ElseIf _TransType = TransType.CommitTransaction Then
                ' The commit is sent as SQL text on the command, not through
                ' CLVar.OleCmdODBCTransaction.Commit.
                CLVar.OleCmdODBC.CommandText = "COMMIT"
                CLVar.OleCmdODBC.ExecuteNonQuery()
            ElseIf _TransType = TransType.RollbackTransaction Then
                CLVar.OleCmdODBC.CommandText = "ROLLBACK"
                CLVar.OleCmdODBC.ExecuteNonQuery()
            Else
                CLVar.OleCmdODBC.CommandText = _CommandText
                CLVar.OleCmdODBC.ExecuteNonQuery()
            End If
            If _TransType = TransType.CommitTransaction Or _TransType = TransType.RollbackTransaction Then
                ' The command and connection are disposed after Commit or Rollback, so the next
                ' Begin opens a fresh connection.
                CLVar.OleCmdODBC.Dispose()
                CLVar.OleDbODBC.Dispose()
            End If
        ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_Oracle Then
            If _TransType = TransType.BeginTransaction Then
                CLVar.OleDbOracle = New OracleClient.OracleConnection(CLVar._ConnectionString)
                CLVar.OleCmdOracle = New OracleClient.OracleCommand(_CommandText, CLVar.OleDbOracle)
                CLVar.OleDbOracle.Open()
                CLVar.OleCmdOracle.Transaction = CLVar.OleCmdOracle.Connection.BeginTransaction()
            ElseIf _TransType = TransType.CommitTransaction Then
                CLVar.OleCmdOracle.Transaction.Commit()
            ElseIf _TransType = TransType.RollbackTransaction Then
                CLVar.OleCmdOracle.Transaction.Rollback()
            Else
                CLVar.OleCmdOracle.CommandText = _CommandText
                CLVar.OleCmdOracle.ExecuteNonQuery()
            End If
            If _TransType = TransType.CommitTransaction Or _TransType = TransType.RollbackTransaction Then
                CLVar.OleCmdOracle.Dispose()
                CLVar.OleDbOracle.Dispose()
            End If
        ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_MSSQL Then
            If _TransType = TransType.BeginTransaction Then
                CLVar.OleDbSQLSERVER = New SqlClient.SqlConnection(CLVar._ConnectionString)
                CLVar.OleCmdSQLSERVER = New SqlClient.SqlCommand(_CommandText, CLVar.OleDbSQLSERVER)
                CLVar.OleDbSQLSERVER.Open()
                CLVar.OleCmdSQLSERVER.Transaction = CLVar.OleCmdSQLSERVER.Connection.BeginTransaction()
            ElseIf _TransType = TransType.CommitTransaction Then
                CLVar.OleCmdSQLSERVER.Transaction.Commit()
            ElseIf _TransType = TransType.RollbackTransaction Then
                CLVar.OleCmdSQLSERVER.Transaction.Rollback()
            Else
                CLVar.OleCmdSQLSERVER.CommandText = _CommandText
                CLVar.OleCmdSQLSERVER.ExecuteNonQuery()
            End If
            If _TransType = TransType.CommitTransaction Or _TransType = TransType.RollbackTransaction Then
                CLVar.OleCmdSQLSERVER.Dispose()
                CLVar.OleDbSQLSERVER.Dispose()
            End If
        End If


    End Sub


    ''' <summary>
    ''' Runs whatever text the _CommandText field holds at the time of the call.
    ''' </summary>
    Public Function ExecuteSQL() As Boolean
        Dim db As Boolean
        db = ExecuteSQL(_CommandText)
        Return db
    End Function
    ''' <summary>
    ''' Opens a new connection for each call and returns True only when the statement reports more
    ''' than zero affected rows. For example, an UPDATE that matches no row returns False, the same
    ''' as a failure.
    ''' </summary>
    Public Function ExecuteSQL(ByVal _CommandText As String) As Boolean
        Try
            If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ACCESS Then
                Dim conn As New OleDb.OleDbConnection(CLVar._ConnectionString)
                Dim cmd As New OleDb.OleDbCommand(_CommandText, conn)
                Dim isConnect As Boolean
                conn.Open()
                ' ExecuteNonQuery returns -1 for statements such as CREATE TABLE, so those give
                ' False even when they succeed.
                isConnect = IIf(cmd.ExecuteNonQuery > 0, True, False)
                cmd.Dispose()
                conn.Close()
                conn.Dispose()
                Return isConnect
            ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 Or _
            CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Or _
            CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_DSN Then
                Dim conn As New Odbc.OdbcConnection(CLVar._ConnectionString)
                Dim cmd As New Odbc.OdbcCommand(_CommandText, conn)
                Dim isConnect As Boolean
                conn.Open()
                isConnect = IIf(cmd.ExecuteNonQuery > 0, True, False)
                cmd.Dispose()
                conn.Close()
                conn.Dispose()
                Return isConnect
            ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_Oracle Then
                Dim conn As New OracleClient.OracleConnection(CLVar._ConnectionString)
                Dim cmd As New OracleClient.OracleCommand(_CommandText, conn)
                Dim isConnect As Boolean
                conn.Open()
                isConnect = IIf(cmd.ExecuteNonQuery > 0, True, False)
                cmd.Dispose()
                conn.Close()
                conn.Dispose()
                Return isConnect
            ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_MSSQL Then
                Dim conn As New SqlClient.SqlConnection(CLVar._ConnectionString)
                Dim cmd As New SqlClient.SqlCommand(_CommandText, conn)
                Dim isConnect As Boolean
                conn.Open()
                isConnect = IIf(cmd.ExecuteNonQuery > 0, True, False)
                cmd.Dispose()
                conn.Close()
                conn.Dispose()
                Return isConnect
            ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.SQL_Server_Compact_Edition Then
                Dim conn As New SqlServerCe.SqlCeConnection(CLVar._ConnectionString)
                Dim cmd As New SqlServerCe.SqlCeCommand(_CommandText, conn)
                Dim isConnect As Boolean
                conn.Open()
                isConnect = IIf(cmd.ExecuteNonQuery > 0, True, False)
                cmd.Dispose()
                conn.Close()
                conn.Dispose()
                Return isConnect
            Else
                ' For a database type no branch handles, the statement is not run at all.
                Return False
            End If

        Catch ex As Exception
            ' The exception message replaces CommandText. Reading it there is the only way a
            ' caller can tell an error from a zero-row result.
            Me.CommandText = ex.Message
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Runs the current _CommandText with ShowError left at False.
    ''' </summary>
    Friend Function ExecuteDatabase() As Boolean
        Return ExecuteDatabase(_CommandText)
    End Function


    ''' <summary>
    ''' Returns True whenever the statement runs without an exception, whatever the row count. This
    ''' makes it the choice for DDL and for updates that may touch nothing.
    ''' </summary>
    Friend Function ExecuteDatabase(ByVal SQLCommandText As String, Optional ByVal ShowError As Boolean = False) As Boolean
        Try
            If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ACCESS Then
                Dim conn As New OleDb.OleDbConnection(CLVar._ConnectionString)
                Dim cmd As New OleDb.OleDbCommand(SQLCommandText, conn)
                conn.Open()
                cmd.ExecuteNonQuery()
                cmd.Dispose()
                conn.Close()
                conn.Dispose()

            ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 Or _
            CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Or _
            CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_DSN Then
                Dim conn As New Odbc.OdbcConnection(CLVar._ConnectionString)
                Dim cmd As New Odbc.OdbcCommand(SQLCommandText, conn)
                conn.Open()
                cmd.ExecuteNonQuery()
                cmd.Dispose()
                conn.Close()
                conn.Dispose()

            ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_Oracle Then
                Dim conn As New OracleClient.OracleConnection(CLVar._ConnectionString)
                Dim cmd As New OracleClient.OracleCommand(SQLCommandText, conn)

                conn.Open()
                cmd.ExecuteNonQuery()
                cmd.Dispose()
                conn.Close()
                conn.Dispose()

            ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_MSSQL Then
                Dim conn As New SqlClient.SqlConnection(CLVar._ConnectionString)
                Dim cmd As New SqlClient.SqlCommand(SQLCommandText, conn)
                conn.Open()
                cmd.ExecuteNonQuery()
                cmd.Dispose()
                conn.Close()
                conn.Dispose()
            ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.SQL_Server_Compact_Edition Then
                Dim conn As New SqlServerCe.SqlCeConnection(CLVar._ConnectionString)
                Dim cmd As New SqlServerCe.SqlCeCommand(SQLCommandText, conn)
                conn.Open()
                cmd.ExecuteNonQuery()
                cmd.Dispose()
                conn.Close()
                conn.Dispose()
            Else
                ' An unhandled database type returns False without opening a connection.
                Return False
            End If
            Return True

        Catch ex As Exception
            ' With ShowError False, the error is discarded and the caller only sees False.
            If ShowError = True Then
                Me.CommandText = ex.Message

            End If

            Return False
        End Try

    End Function


    ''' <summary>
    ''' Builds the connection string for the current CLVar._TypeOfDatabase, stores it in
    ''' CLVar._ConnectionString and returns it. Later Execute calls connect with whatever this
    ''' stored.
    ''' </summary>
    Public Function GenConnString(ByVal Server_name As String, ByVal Database As String, Optional ByVal UserId As String = "", Optional ByVal Password As String = "") As String

        ' For Access and Compact Edition nothing is generated, so the string already in
        ' CLVar._ConnectionString is kept and returned.
        If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ACCESS Or _
           CLVar._TypeOfDatabase = CLVar.DataBaseTypes.SQL_Server_Compact_Edition Then


        ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 Then
            ' The & operator turns the integer literal into its decimal text before appending it.
            CLVar._ConnectionString = "Driver={MySQL ODBC 3.51 Driver};" & _
                                    "SERVER=" & Server_name & ";" & _
                                    "DATABASE=" & Database & ";" & _
                                    "UID=" & UserId & ";" & _
                                    "PWD=" & Password & ";" & _
                                    "OPTION=" & &H2882C

        ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_DSN Then
            ' A fixed DSN name is used, and all parameters are ignored.
            CLVar._ConnectionString = "DSN=smsblasttool7"
        ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Then
            CLVar._ConnectionString = "Driver={MySQL ODBC 5.1 Driver};" & _
                                    "Server=" & Server_name & ";" & _
                                    "Database=" & Database & ";" & _
                                    "User=" & UserId & ";" & _
                                    "Password=" & Password & ";" & _
                                    "Option=3;"


        ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_Oracle Then
            ' Oracle ignores Server_name. The Database argument is used as the Data Source.
            CLVar._ConnectionString = "User Id=" & UserId & ";" & _
                                    "Password=" & Password & ";" & _
                                    "Data Source=" & Database
        ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_MSSQL Then
            ' Integrated security is used only when both credentials are empty. For example,
            ' Server_name "srv" and Database "db" with no user give "Data Source=srv;Initial
            ' Catalog=db;Integrated Security=True;Pooling=False". A user with an empty password
            ' takes the SQL login branch.
            If UserId = "" And Password = "" Then
                CLVar._ConnectionString = "Data Source=" & Server_name & ";Initial Catalog=" & _
                                    Database & ";Integrated Security=True;Pooling=False"
            Else
                CLVar._ConnectionString = "Data Source=" & Server_name & ";Initial Catalog=" & _
                                    Database & ";Persist Security Info=True;User ID=" & _
                                    UserId & ";Password=" & Password
            End If
        Else
            ' Unknown database types get an empty connection string.
            CLVar._ConnectionString = ""
        End If
        Return CLVar._ConnectionString
    End Function


    Public Function GenConnString() As String

        ' Uses the Local* server, database and credential fields in CLVar.
        Return GenConnString(CLVar.LocaldbServerName, CLVar.localdbName, CLVar.LocaldbUsername, CLVar.LocaldbPassword)

    End Function

    ''' <summary>
    ''' Builds the same kinds of strings as GenConnString, but for the MySQL and Oracle forms it
    ''' leaves out the database, so the connection reaches the server without selecting one. It also
    ''' overwrites CLVar._ConnectionString.
    ''' </summary>
    Public Function DatabaseCreationConString(ByVal Server_name As String, ByVal Database As String, Optional ByVal UserId As String = "", Optional ByVal Password As String = "") As String
        If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ACCESS Or _
        CLVar._TypeOfDatabase = CLVar.DataBaseTypes.SQL_Server_Compact_Edition Then

        ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_DSN Then
            CLVar._ConnectionString = "DSN=smsblasttool7"
        ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Then
            ' No Database key is given, so the session starts with no default database.
            CLVar._ConnectionString = "Driver={MySQL ODBC 5.1 Driver};" & _
                                    "Server=" & Server_name & ";" & _
                                    "User=" & UserId & ";" & _
                                    "Password=" & Password & ";" & _
                                    "Option=3;"
        ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 Then
            CLVar._ConnectionString = "Driver={MySQL ODBC 3.51 Driver};" & _
                                    "SERVER=" & Server_name & ";" & _
                                    "UID=" & UserId & ";" & _
                                    "PWD=" & Password & ";" & _
                                    "OPTION=" & &H2882C
        ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_Oracle Then
            ' No Data Source is given, so the driver's default Oracle service is used.
            CLVar._ConnectionString = "User Id=" & UserId & ";" & _
                                    "Password=" & Password

        ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_MSSQL Then
            ' Without credentials the catalog is still included, through Windows integrated
            ' authentication.
            If UserId = "" And Password = "" Then
                CLVar._ConnectionString = "Data Source=" & Server_name & ";" & "Initial Catalog=" & _
                                        Database & ";Integrated Security=SSPI"
            Else
                ' With credentials the string forces the TCP network library on port 1433 and
                ' names no catalog.
                CLVar._ConnectionString = "Network Library=DBMSSOCN;" & _
                                    "Data Source=" & Server_name & "," & "1433;" & _
                                    "User ID=" & UserId & ";" & _
                                    "Password=" & Password
            End If

        End If
        ' No Else branch exists here, so an unknown type leaves the earlier
        ' CLVar._ConnectionString in place and returns it.
        Return CLVar._ConnectionString
    End Function

    ''' <summary>
    ''' Sets the shared CLVar._TypeOfDatabase to dbTypeA as a side effect. That change stays in
    ''' force for every later call in this class, including Execute and GenConnString.
    ''' </summary>
    Public Function GetTables(ByVal SystemName As String, ByVal dbName As String, ByVal UserName As String, ByVal Password As String, Optional ByVal dbTypeA As CLVar.DataBaseTypes = CLVar.DataBaseTypes.db_ODBC3_5) As String

        CLVar._TypeOfDatabase = dbTypeA
        Dim conn As String = GenConnString(SystemName, dbName, UserName, Password)

        ' Because the shared type was just set to dbTypeA, both the string and the branch chosen
        ' below agree with it.
        Return GetTables(conn, dbTypeA)
    End Function

    Public Function GetTables(ByVal Connstring As String, Optional ByVal dbTypeA As CLVar.DataBaseTypes = CLVar.DataBaseTypes.db_ODBC3_5) As String
        ' str is returned only from a matched branch. If no branch matches, the function ends
        ' without a Return and gives Nothing.
        Dim str As String = ""
        Try
            If dbTypeA = CLVar.DataBaseTypes.db_ACCESS Then
                Dim connection As New OleDb.OleDbConnection(Connstring)
                connection.Open()
                ' Passing four Nothing restrictions filters on no column, so every table and view
                ' from the OleDb schema is returned.
                str = GenerateTbl(connection.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, Nothing}))
                connection.Close()
                Return str
            ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 Or _
            CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Or _
            CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_DSN Then
                ' This branch tests the shared CLVar._TypeOfDatabase rather than dbTypeA. Called
                ' directly with a connection string, it depends on that shared field being set
                ' beforehand.
                Dim connection As New Odbc.OdbcConnection(Connstring)
                connection.Open()
                ' Mono's ODBC provider has no GetSchema metadata, so the tables come from information_schema.
                str = GenerateTbl(DataSetDataTable("Select TABLE_NAME, TABLE_TYPE from information_schema.tables where table_schema = database()", Connstring, CLVar._TypeOfDatabase))
                Return str
            ElseIf dbTypeA = CLVar.DataBaseTypes.db_Oracle Then
                Dim connection As New OracleClient.OracleConnection(Connstring)
                connection.Open()
                ' GetSchema("Tables") returns the provider's standard table metadata, which
                ' GenerateTbl turns into the string result.
                str = GenerateTbl(connection.GetSchema("Tables"))
                Return str
            ElseIf dbTypeA = CLVar.DataBaseTypes.db_MSSQL Then
                Dim connection As New SqlClient.SqlConnection(Connstring)
                connection.Open()
                str = GenerateTbl(connection.GetSchema("Tables"))
                Return str
            ElseIf dbTypeA = CLVar.DataBaseTypes.SQL_Server_Compact_Edition Then
                Dim connection As New SqlServerCe.SqlCeConnection(Connstring)
                connection.Open()
                str = GenerateTbl(connection.GetSchema("Tables"))
                Return str
            End If

        Catch ex As Exception
            ' On failure the message goes to CommandText and an empty string is returned, which a
            ' caller can tell apart from Nothing for an unmatched type.
            Me.CommandText = ex.Message
            Return ""
        End Try

    End Function
End Class
