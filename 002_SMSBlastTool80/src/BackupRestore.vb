Imports System.Management
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports vb = Microsoft.VisualBasic
Imports System.IO

Public Class BackupRestore
    ''' <summary>
    ''' Becomes True once ReadXMLRestore starts running the drop-trigger statements. It is set back
    ''' to False at the start of every restore and on the restore failure path.
    ''' </summary>
    Private RestoreNotFinshed As Boolean
    ''' <summary>
    ''' btnStop_Click sets this flag. WriteXMLBakcup checks it once before each table and
    ''' ReadXMLRestore once per column. Each check that finds it set asks the user to confirm.
    ''' Answering No clears the flag and the work goes on.
    ''' </summary>
    Friend StopDataBaseBackup As Boolean = False
    ''' <summary>
    ''' When True, WriteXMLBakcup ends by calling RemoteServerCopy, and ReadXMLRestore builds its
    ''' connection to CLVar.ServerNameCopy instead of Localhost and skips both trigger scripts.
    ''' RemoteServerCopy sets it back to False when it finishes.
    ''' </summary>
    Friend Backup2Server As Boolean = False
    ''' <summary>
    ''' ReadXMLRestore splits this on _valueSeperator and runs each piece as a separate statement
    ''' after the data load. It runs on both the success path and the failure path, but only when
    ''' Backup2Server is False.
    ''' </summary>
    Private CreateTriggerScript As String
    ''' <summary>
    ''' Split the same way as CreateTriggerScript, but these statements run before any table is
    ''' cleared or loaded.
    ''' </summary>
    Private DropTriggerScript As String
    Friend IsServer As Boolean = True
    Sub New()
        InitializeComponent()
    End Sub
    Enum BackupServiceType
        BackupBinary = 0
        BackupXML = 1
        RestoreBinary = 2
        RestoreXML = 3
    End Enum
    ''' <summary>
    ''' The one file path shared by both directions: backups write to it and restores read from it.
    ''' The button handlers, ProcessBackup or the BackupPath property set it.
    ''' </summary>
    Private _BackupPath As String = ""
    <System.ComponentModel.Category("Norvinix"), _
    System.ComponentModel.Description("This Determines the type of back and restore mechanism to be employed"), _
    System.ComponentModel.DefaultValue(0)> _
    Public Property BackupType() As BackupServiceType
        Get
            Return _BackupType
        End Get
        Set(ByVal Value As BackupServiceType)
            _BackupType = Value
        End Set
    End Property
    Dim _BackupType As BackupServiceType
    <System.ComponentModel.Category("Norvinix"), _
    System.ComponentModel.Description("This Determines the path in which data are backed up"), _
    System.ComponentModel.DefaultValue(0)> _
    Public Property BackupPath() As String
        Get
            Return _BackupPath
        End Get
        Set(ByVal Value As String)
            _BackupPath = Value
        End Set
    End Property
    Private _Folder2BackupOrRestore As String = ""
    <System.ComponentModel.Category("Norvinix"), _
    System.ComponentModel.Description("Folder that contains path to either restore or backup"), _
    System.ComponentModel.DefaultValue(0)> _
    Public Property Folder2BackupOrRestore() As String
        Get
            Return _Folder2BackupOrRestore
        End Get
        Set(ByVal Value As String)
            _Folder2BackupOrRestore = Value
        End Set
    End Property
    ''' <summary>
    ''' When True, ProcessBackup runs an unattended backup as soon as the form is shown and then
    ''' closes the form. Its error handler also shows no message box in this mode.
    ''' </summary>
    Dim _AutoBackUp As Boolean = False
    <System.ComponentModel.Category("Norvinix"), _
      System.ComponentModel.Description("Auto backup"), _
      System.ComponentModel.DefaultValue(0)> _
    Public Property AutoBackUp() As Boolean
        Get
            Return _AutoBackUp
        End Get
        Set(ByVal Value As Boolean)
            _AutoBackUp = Value
        End Set
    End Property

    ''' <summary>
    ''' Delimiter between SQL statements inside the trigger scripts. A script without it is run as a
    ''' single statement.
    ''' </summary>
    Private _valueSeperator As String = "**++**"
    ''' <summary>
    ''' ReadXMLRestore picks the server connection by reading Backup2Server, so the flag must still
    ''' be True when this runs. It is cleared only afterwards, so later restores target Localhost
    ''' again.
    ''' </summary>
    Private Sub RemoteServerCopy()
        Me.Text = "BR Service::: Database restore continues"
        If Not (ReadXMLRestore()) Then
            MessageBox.Show("Error Occured Please Try Again", "Error", _
                          MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        Me.Text = "BR Service"
        Backup2Server = False
    End Sub
    ''' <summary>
    ''' Picks an ADO.NET provider from CLVar._TypeOfDatabase. For each name in cboTables it adds a
    ''' DataTable with that name, fills it with every row, and writes the whole DataSet with inline
    ''' schema to _BackupPath. The file is rewritten on every pass, so the last write holds every
    ''' table filled so far. Returns False on cancel or on error. Returns True when the loop
    ''' completes, or when no branch matches.
    ''' </summary>
    Friend Function WriteXMLBakcup() As Boolean
        Try
            ' Clears any stop request left over from an earlier run, so a new backup does not
            ' start out cancelled.
            StopDataBaseBackup = False
            Dim MyDataSet As New DataSet
            If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 Then
                For i As Integer = 0 To cboTables.Items.Count - 1
                    ' Passes Count - 1 as the upper bound and i as the position. With five tables
                    ' the calls go from 0 up to 4.
                    CLVar.GenTool.Docountering(OverallBar, lblboard, cboTables.Items.Count - 1, i, "")
                    ' Stop requests are honoured only between tables, never in the middle of a
                    ' Fill.
                    If StopDataBaseBackup Then
                        If MessageBox.Show("Are you sure you want to cancel this process", "Choose either Yes or No", _
                                       MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                            Return False
                        Else
                            StopDataBaseBackup = False
                        End If
                    End If
                    ' A new connection and adapter are made for each table. Fill opens and closes
                    ' a closed connection by itself.
                    Dim MyConnection As New System.Data.Odbc.OdbcConnection(CLVar.GenTool.ConnectionString)
                    Dim MyDataAdapter As New System.Data.Odbc.OdbcDataAdapter("Select * from " & cboTables.Items(i).ToString, MyConnection)
                    If i <= cboTables.Items.Count - 1 Then MyDataSet.Tables.Add(cboTables.Items(i).ToString)
                    Try
                        ' Tables are appended in loop order, so index i is the table that was just
                        ' added for cboTables.Items(i).
                        MyDataAdapter.Fill(MyDataSet.Tables(i))
                        ' WriteSchema stores the column types, so ReadXMLRestore can use
                        ' ReadSchema and get each column's DataType.Name back for value
                        ' formatting.
                        MyDataSet.WriteXml(_BackupPath, System.Data.XmlWriteMode.WriteSchema)
                    Catch ex As Exception
                        ' A failing table ends the backup with False. The file on disk keeps only
                        ' the tables written before the failure.
                        MyDataAdapter.Dispose()
                        MyConnection.Close()
                        Return False
                    End Try
                    MyDataSet.Dispose()
                    MyDataAdapter.Dispose()
                    MyConnection.Close()
                Next
            ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.SQL_Server_Compact_Edition Then
                For i As Integer = 0 To cboTables.Items.Count - 1
                    CLVar.GenTool.Docountering(OverallBar, lblboard, cboTables.Items.Count - 1, i, "")
                    If StopDataBaseBackup Then
                        If MessageBox.Show("Are you sure you want to cancel this process", "Choose either Yes or No", _
                                       MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                            Return False
                        Else
                            StopDataBaseBackup = False
                        End If
                    End If
                    Dim MyConnection As New System.Data.SqlServerCe.SqlCeConnection(CLVar.GenTool.ConnectionString)
                    Dim MyDataAdapter As New System.Data.SqlServerCe.SqlCeDataAdapter("Select * from " & cboTables.Items(i).ToString, MyConnection)
                    If i <= cboTables.Items.Count - 1 Then MyDataSet.Tables.Add(cboTables.Items(i).ToString)
                    Try
                        MyDataAdapter.Fill(MyDataSet.Tables(i))
                        MyDataSet.WriteXml(_BackupPath, System.Data.XmlWriteMode.WriteSchema)
                    Catch ex As Exception
                        MyDataAdapter.Dispose()
                        MyConnection.Close()
                        Return False
                    End Try
                    MyDataSet.Dispose()
                    MyDataAdapter.Dispose()
                    MyConnection.Close()
                Next i


            ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_Oracle Then
                For i As Integer = 0 To cboTables.Items.Count - 1
                    CLVar.GenTool.Docountering(OverallBar, lblboard, cboTables.Items.Count - 1, i, "")
                    If StopDataBaseBackup Then
                        If MessageBox.Show("Are you sure you want to cancel this process", "Choose either Yes or No", _
                                       MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                            Return False
                        Else
                            StopDataBaseBackup = False
                        End If
                    End If
                    Dim MyConnection As New System.Data.OracleClient.OracleConnection(CLVar.GenTool.ConnectionString)
                    Dim MyDataAdapter As New System.Data.OracleClient.OracleDataAdapter("Select * from " & cboTables.Items(i).ToString, MyConnection)
                    If i <= cboTables.Items.Count - 1 Then MyDataSet.Tables.Add(cboTables.Items(i).ToString)
                    MyDataAdapter.Fill(MyDataSet.Tables(i))
                    MyDataSet.WriteXml(_BackupPath, System.Data.XmlWriteMode.WriteSchema)
                    MyDataSet.Dispose()
                    MyDataAdapter.Dispose()
                    MyConnection.Close()
                Next i
            ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_MSSQL Then
                For i As Integer = 0 To cboTables.Items.Count - 1
                    CLVar.GenTool.Docountering(OverallBar, lblboard, cboTables.Items.Count - 1, i, "")
                    If StopDataBaseBackup Then
                        If MessageBox.Show("Are you sure you want to cancel this process", "Choose either Yes or No", _
                                       MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                            Return False
                        Else
                            StopDataBaseBackup = False
                        End If
                    End If
                    Dim MyConnection As New System.Data.SqlClient.SqlConnection(CLVar.GenTool.ConnectionString)
                    Dim MyDataAdapter As New System.Data.SqlClient.SqlDataAdapter("Select * from " & cboTables.Items(i).ToString, MyConnection)
                    If i <= cboTables.Items.Count - 1 Then MyDataSet.Tables.Add(cboTables.Items(i).ToString)
                    MyDataAdapter.Fill(MyDataSet.Tables(i))
                    MyDataSet.WriteXml(_BackupPath, System.Data.XmlWriteMode.WriteSchema)
                    MyDataSet.Dispose()
                    MyDataAdapter.Dispose()
                    MyConnection.Close()
                Next i
            ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ACCESS Or CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_DSN Then
                For i As Integer = 0 To cboTables.Items.Count - 1
                    CLVar.GenTool.Docountering(OverallBar, lblboard, cboTables.Items.Count - 1, i, "")
                    If StopDataBaseBackup Then
                        If MessageBox.Show("Are you sure you want to cancel this process", "Choose either Yes or No", _
                                       MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                            Return False
                        Else
                            StopDataBaseBackup = False
                        End If
                    End If
                    Dim MyConnection As New System.Data.OleDb.OleDbConnection(CLVar.GenTool.ConnectionString)
                    Dim MyDataAdapter As New System.Data.OleDb.OleDbDataAdapter("Select * from " & cboTables.Items(i).ToString, MyConnection)
                    If i <= cboTables.Items.Count - 1 Then MyDataSet.Tables.Add(cboTables.Items(i).ToString)
                    MyDataAdapter.Fill(MyDataSet.Tables(i))
                    MyDataSet.WriteXml(_BackupPath, System.Data.XmlWriteMode.WriteSchema)
                    MyDataSet.Dispose()
                    MyDataAdapter.Dispose()
                    MyConnection.Close()
                Next i
            End If
            ' Runs only after every table has been written, so the server copy restores the
            ' complete file.
            If Backup2Server Then
                RemoteServerCopy()
            End If
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Chooses the target host, runs the drop-trigger statements, and parses the backup file with
    ''' its schema. It then empties the current tables and inserts every row as a literal INSERT
    ''' statement, then commits and recreates the triggers. Any exception rolls back, logs the
    ''' message, recreates the triggers and returns False.
    ''' </summary>
    Private Function ReadXMLRestore() As Boolean
        Try
            Dim ClearTableFirst As Boolean
            RestoreNotFinshed = False
            If Backup2Server Then
                ' Only the host differs between restoring to the copy server and restoring
                ' locally. The database name and credentials are the local ones in both cases.
                CLVar.GenTool.GenConnString(CLVar.ServerNameCopy, CLVar.localdbName, CLVar.LocaldbUsername, CLVar.LocaldbPassword)
            Else
                CLVar.GenTool.GenConnString("Localhost", CLVar.localdbName, CLVar.LocaldbUsername, CLVar.LocaldbPassword)
            End If
            ' An empty or missing path fails before any SQL runs, so the triggers and data are
            ' left as they were.
            If _BackupPath = "" OrElse Not (File.Exists(_BackupPath)) Then
                Return False
            End If
            If Backup2Server = False Then
                Try
                    ' Any failing drop statement ends this loop through the empty Catch. The
                    ' restore still goes on with the load.
                    Dim FileNodeVal As String() = Split(Me.DropTriggerScript, _valueSeperator)
                    RestoreNotFinshed = True
                    For i As Integer = 0 To FileNodeVal.Length - 1
                        CLVar.GenTool.ExecuteSQL(FileNodeVal(i))
                        Application.DoEvents()
                    Next
                Catch ex As Exception
                End Try
            End If
            If Not (File.Exists(_BackupPath)) Then
                Return False
            End If
            Dim MyDataSet As New DataSet
            ' ReadSchema uses the schema that WriteXMLBakcup embedded. A damaged file throws here,
            ' before ClearDatabase, so existing data is not deleted.
            Using XmlIn As System.Xml.XmlReader = System.Xml.XmlReader.Create(_BackupPath)
                MyDataSet.ReadXml(XmlIn, System.Data.XmlReadMode.ReadSchema)
            End Using

            ' Clears the tables listed in cboTables for the current database, not the tables named
            ' in the file.
            ClearDatabase()
            For tblname As Integer = 0 To MyDataSet.Tables.Count - 1
                CLVar.GenTool.Docountering(OverallBar, lblboard, MyDataSet.Tables.Count - 1, tblname, "")
                Application.DoEvents()
                ' Builds one INSERT for each row, column by column. A table with no rows produces
                ' no statements.
                For row As Integer = 0 To MyDataSet.Tables(tblname).Rows.Count - 1
                    Application.DoEvents()
                    Dim ColValues As String = ""
                    Dim colNames As String = ""
                    Dim InsertSQLs As String = ""
                    For cols As Integer = 0 To MyDataSet.Tables(tblname).Columns.Count - 1
                        Application.DoEvents()
                        ' Answering Yes rolls back and throws. The outer Catch then tries a second
                        ' rollback, recreates the triggers and returns False.
                        If StopDataBaseBackup Then
                            If MessageBox.Show("Are you sure you want to cancel this process", "Choose either Yes or No", _
                                           MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                                StopDataBaseBackup = False
                            Else
                                StopDataBaseBackup = False
                                CLVar.GenTool.ExecuteTransSetOff("Rollback", NorvinixFunctions.TransType.RollbackTransaction)
                                Throw New OperationCanceledException("Restore cancelled")
                            End If

                        End If
                        If ClearTableFirst And row = 0 Then
                            Try
                                RestoreInDatabase("Delete from " & MyDataSet.Tables(tblname).TableName)
                            Catch ex As Exception
                                MsgBox(ex.Message)
                            End Try
                        End If
                        ' Only the last column gets no trailing comma. Columns Id and Phone give
                        ' "Id,Phone", with the formatted values joined in the same order.
                        If cols = MyDataSet.Tables(tblname).Columns.Count - 1 Then
                            colNames &= MyDataSet.Tables(tblname).Columns(cols).ColumnName
                            ' Backslashes are doubled before formatting, so a stored a\b is passed
                            ' on as a\\b.
                            ColValues &= CLVar.GenTool.GetTypeFormat1(MyDataSet.Tables(tblname).Columns(cols).DataType.Name, MyDataSet.Tables(tblname).Rows(row).Item(cols).ToString.Replace("\", "\\"))
                        Else
                            colNames &= MyDataSet.Tables(tblname).Columns(cols).ColumnName & ","
                            ColValues &= CLVar.GenTool.GetTypeFormat1(MyDataSet.Tables(tblname).Columns(cols).DataType.Name, MyDataSet.Tables(tblname).Rows(row).Item(cols).ToString.Replace("\", "\\")) & ","
                        End If
                    Next
                    ' For table Contacts this gives "Insert Into Contacts (Id,Phone ) VALUES (
                    ' v1,v2 )". Table and column names go in unquoted, so they must be plain
                    ' identifiers.
                    InsertSQLs = "Insert Into " & MyDataSet.Tables(tblname).TableName & " (" & colNames & " ) VALUES ( " & ColValues & " )"
                    RestoreInDatabase(InsertSQLs)
                Next

            Next
            If Not (CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ACCESS) OrElse Not (CLVar._TypeOfDatabase = CLVar.DataBaseTypes.SQL_Server_Compact_Edition) Then
                CLVar.GenTool.ExecuteTransSetOff("COMMIT", NorvinixFunctions.TransType.CommitTransaction)
            End If
            ' Triggers come back only after every row is inserted, mirroring the drop done before
            ' the load.
            If Not (Backup2Server) Then
                Dim FileNodeVal As String() = Split(Me.CreateTriggerScript, _valueSeperator)
                For i As Integer = 0 To FileNodeVal.Length - 1
                    CLVar.GenTool.ExecuteSQL(FileNodeVal(i))
                    Application.DoEvents()
                Next
            End If
            Return True
        Catch ex As Exception
            ' Errors from the rollback itself are ignored, so the logging and trigger recreation
            ' below always run.
            Try
                If Not (CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ACCESS) OrElse Not (CLVar._TypeOfDatabase = CLVar.DataBaseTypes.SQL_Server_Compact_Edition) Then
                    CLVar.GenTool.ExecuteTransSetOff("Rollback", NorvinixFunctions.TransType.RollbackTransaction)
                End If
            Catch exp As Exception

            End Try
            CLVar.GenTool.SaveInitialError(ex.Message)
            If Not (Backup2Server) Then
                ' The triggers are recreated even after a failed restore, so the database is not
                ' left without them.
                Dim FileNodeVal As String() = Split(Me.CreateTriggerScript, _valueSeperator)
                For i As Integer = 0 To FileNodeVal.Length - 1
                    CLVar.GenTool.ExecuteSQL(FileNodeVal(i))
                    Application.DoEvents()
                Next
            End If
            RestoreNotFinshed = False
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Access, MSSQL and Compact Edition statements go through ExecuteSQL. Every other provider
    ''' goes through ExecuteTransSetOff with SQLExecution, the same call used for the rollbacks and
    ''' the commit in ReadXMLRestore.
    ''' </summary>
    Private Sub RestoreInDatabase(ByVal SQL As String)
        If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ACCESS OrElse CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_MSSQL OrElse _
        CLVar._TypeOfDatabase = CLVar.DataBaseTypes.SQL_Server_Compact_Edition Then
            CLVar.GenTool.ExecuteSQL(SQL)
        Else
            CLVar.GenTool.ExecuteTransSetOff(SQL, NorvinixFunctions.TransType.SQLExecution)
        End If

    End Sub
    ''' <summary>
    ''' Empties every table in cboTables using syntax per provider: "Delete * from" for Access,
    ''' "Delete from" for Compact Edition, TRUNCATE for MSSQL, and ExecuteTrans for the rest. Errors
    ''' are shown and then rethrown, so ReadXMLRestore's Catch takes over. An empty table list
    ''' deletes nothing.
    ''' </summary>
    Private Sub ClearDatabase()
        Try
            If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ACCESS Then
                For tblname As Integer = 0 To cboTables.Items.Count - 1
                    CLVar.GenTool.ExecuteSQL("Delete  * from " & cboTables.Items(tblname).ToString)
                Next
            ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.SQL_Server_Compact_Edition Then
                For tblname As Integer = 0 To cboTables.Items.Count - 1
                    CLVar.GenTool.ExecuteSQL("Delete   from " & cboTables.Items(tblname).ToString)
                Next
            ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_MSSQL Then
                For tblname As Integer = 0 To cboTables.Items.Count - 1
                    CLVar.GenTool.ExecuteSQL("truncate table " & cboTables.Items(tblname).ToString)
                Next
            Else
                For tblname As Integer = 0 To cboTables.Items.Count - 1
                    If tblname = 0 Then
                        ' The first table opens the transaction with BeginTransaction. Later
                        ' tables use SQLExecution, so every delete and the following inserts share
                        ' the transaction that ReadXMLRestore later commits or rolls back.
                        CLVar.GenTool.ExecuteTrans("Delete  from " & cboTables.Items(tblname).ToString, NorvinixFunctions.TransType.BeginTransaction)
                    Else
                        CLVar.GenTool.ExecuteTrans("Delete  from " & cboTables.Items(tblname).ToString, NorvinixFunctions.TransType.SQLExecution)
                    End If
                Next
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Writes eight length-prefixed strings numbered 1 to 8 with BinaryWriter. OpenOrCreate opens
    ''' an existing file without emptying it first.
    ''' </summary>
    Private Function WriteBinaryFile() As Boolean
        Try
            Dim Fs As New FileStream(_BackupPath, FileMode.OpenOrCreate)
            Dim BR As New BinaryWriter(Fs)
            For cout As Integer = 1 To 8
                BR.Write(cout.ToString & " Gods Love God")
            Next
            BR.Close()
            Fs.Close()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Reads length-prefixed strings until PeekChar returns -1 at the end of the stream. Each read
    ''' overwrites the last, so only success or failure is reported. A missing file returns False at
    ''' once.
    ''' </summary>
    Private Function ReadBinaryFile() As Boolean
        If Not (File.Exists(_BackupPath)) Then
            Return False
        End If
        Try
            Dim Fs As New FileStream(_BackupPath, FileMode.Open, FileAccess.Read)
            Dim BR As New BinaryReader(Fs)
            Dim BinaryValue As String = "5"
            While BR.PeekChar >= 0
                BinaryValue = BR.ReadString.ToString
            End While
            BR.Close()
            Fs.Close()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Fills cboTables from GetTables split on ";". Every later backup and restore step iterates
    ''' that list. With AutoBackUp it writes to BackupFolderPaths(0)\weekday\smsblasttool7.cyc,
    ''' copies the file to the other folders and closes the form. Folder D:\Bk on a Monday gives
    ''' D:\Bk\Monday\smsblasttool7.cyc. The result is seven files in rotation, each overwritten a
    ''' week later.
    ''' </summary>
    Public Sub ProcessBackup()
        Try

            cboTables.Items.AddRange(CLVar.GenTool.GetTables(CLVar.GenTool.ConnectionString, CLVar._TypeOfDatabase).Split(";"))
            If Me.AutoBackUp Then
                MakeUp(False)
                ' If the primary folder is missing, the form closes without a message.
                If Not System.IO.Directory.Exists(CLVar.BackupFolderPaths(0)) Then
                    Me.Close()
                    Exit Sub
                End If
                Me._BackupPath = CLVar.BackupFolderPaths(0) & "\" & Now.DayOfWeek.ToString & "\smsblasttool7.cyc"
                ' The result is ignored. If the file was not written, each File.Copy below throws
                ' and the error is reported per folder. File.Copy does not create the weekday
                ' subfolder, so it must already exist in every target.
                WriteXMLBakcup()
                ' Starts at 1 because entry 0 is the source. Empty entries are skipped.
                For g As Integer = 1 To CLVar.BackupFolderPaths.Length - 1
                    Try
                        If CLVar.BackupFolderPaths(g) <> "" Then
                            System.IO.File.Copy(CLVar.BackupFolderPaths(0) & "\" & Now.DayOfWeek.ToString & "\smsblasttool7.cyc", CLVar.BackupFolderPaths(g) & "\" & Now.DayOfWeek.ToString & "\smsblasttool7.cyc", True)
                        End If
                        Application.DoEvents()
                    Catch pp As Exception
                        CLVar.GrabError(pp.Message, Me.Text)
                    End Try
                Next
                Me.Close()
            End If
        Catch ex As Exception
            ' Errors are shown only in interactive use. The form closes in either mode.
            If Not Me.AutoBackUp Then
                MessageBox.Show("Error Occured Please Try Again", "Connection Error", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs after the form is visible, so the progress controls are on screen during an automatic
    ''' backup.
    ''' </summary>
    Private Sub bkpRestore_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ProcessBackup()
    End Sub
    ''' <summary>
    ''' Turns every input control on or off together. btnStop is not among them, so it stays usable
    ''' while the others are off.
    ''' </summary>
    Private Sub MakeUp(ByVal Iret As Boolean)
        btnBackup.Enabled = Iret
        btnRestore.Enabled = Iret
        RestoreLoc.Enabled = Iret
        BackupLoc.Enabled = Iret
        BackupToServer.Enabled = Iret
        bkpFiles.Enabled = Iret
    End Sub

    ''' <summary>
    ''' Takes the path from a save dialog when BackupLoc is checked, otherwise the weekday path
    ''' under the primary folder. It records the path in GetRealPath for CompleteBackup. A cancelled
    ''' dialog exits inside the Try, so the Finally still re-enables the controls.
    ''' </summary>
    Private Sub btnBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackup.Click
        Try
            Try
                MakeUp(False)
                If BackupLoc.Checked Then
                    _BackupPath = CLVar.GenTool.SaveAnyFile(".cyc|*.cyc", "smsblasttool7.cyc")
                    If _BackupPath = "" Then Exit Sub
                    _BackupPath = CLVar.GenTool.GetFileName(_BackupPath, False) & "smsblasttool7.cyc"
                Else
                    ' With no folders configured, _BackupPath keeps whatever value it had before.
                    If CLVar.BackupFolderPaths.Length > 0 Then
                        Me._BackupPath = CLVar.BackupFolderPaths(0) & "\" & Now.DayOfWeek.ToString & "\smsblasttool7.cyc"
                    End If
                End If
                Me.GetRealPath = _BackupPath
                ' The server branch shows ServerConnection modally before backing up. It skips
                ' CompleteBackup and the stop button. Its Exit Sub still passes through the
                ' Finally.
                If BackupToServer.Checked Then
                    Dim Sc As New ServerConnection
                    Sc.ShowDialog()
                    Sc = Nothing
                    Me.CurrentBar.Style = ProgressBarStyle.Marquee
                    Application.DoEvents()
                    Me.Text = "BR Service::: Database backup continues"
                    CLVar.GenTool.CreateAuditHistory("Backup Database")
                    Dim ServerBacked As Boolean = WriteXMLBakcup()
                    Me.CurrentBar.Style = ProgressBarStyle.Continuous
                    Me.OverallBar.Value = 0
                    If ServerBacked Then
                        MessageBox.Show("Database Backup was Successful")
                    Else
                        MessageBox.Show("Error Occured Please Try Again", "Error", _
                                     MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                    Exit Sub
                End If
                Me.CurrentBar.Style = ProgressBarStyle.Marquee
                Application.DoEvents()
                ' The stop button is visible only while a local backup runs.
                Me.btnStop.Visible = True
                Dim Backed As Boolean = WriteXMLBakcup()
                ' Extra copies are made only after a successful write.
                If Backed Then CompleteBackup()
                Me.CurrentBar.Style = ProgressBarStyle.Continuous
                Me.OverallBar.Value = 0
                Me.btnStop.Visible = False
                If Backed Then
                    MessageBox.Show("Database backup was successful")
                Else
                    MessageBox.Show("Error Occured Please Try Again", "Error", _
                                 MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Catch ex As Exception
                MessageBox.Show("Error occured please try again", "Error")
            End Try
        Finally
            MakeUp(True)
        End Try

    End Sub
    ''' <summary>
    ''' Copies GetRealPath into the weekday subfolder of every non-empty BackupFolderPaths entry
    ''' from index 1, even when the user picked a custom path. Each failed copy goes to GrabError,
    ''' so the remaining folders are still tried. If the source file is missing, the form closes.
    ''' </summary>
    Private Sub CompleteBackup()
        Try
            If Not (System.IO.File.Exists(GetRealPath)) Then
                Me.Close()
                Exit Sub
            End If
            For g As Integer = 1 To CLVar.BackupFolderPaths.Length - 1
                Try
                    If CLVar.BackupFolderPaths(g) <> "" Then
                        System.IO.File.Copy(Me.GetRealPath, CLVar.BackupFolderPaths(g) & "\" & Now.DayOfWeek.ToString & "\smsblasttool7.cyc", True)
                    End If
                    Application.DoEvents()

                Catch pp As Exception
                    CLVar.GrabError(pp.Message, Me.Text)
                End Try
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Copies each file directly inside sourcePath, not its subfolders, into DestinationPath and
    ''' overwrites existing files. Any error ends the copy silently.
    ''' </summary>
    Private Sub CoyNow(ByVal sourcePath As String, ByVal DestinationPath As String)
        Try

            Dim fileDirectory As New System.IO.DirectoryInfo(sourcePath)
            Dim MyFiles As System.IO.FileInfo() = fileDirectory.GetFiles()
            For i As Integer = 0 To MyFiles.Length - 1
                System.IO.File.Copy(MyFiles(i).FullName, Trim(DestinationPath) & Trim("\") & Trim(MyFiles(i).Name), True)
                Application.DoEvents()
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Path of the most recent backup from btnBackup_Click. CompleteBackup reads it.
    ''' </summary>
    Private GetRealPath As String = ""
    ''' <summary>
    ''' When RestoreLoc is unchecked, the restore uses whatever _BackupPath already holds.
    ''' Afterwards the connection string is rebuilt for Localhost, so later work targets the local
    ''' database even after a server restore.
    ''' </summary>
    Private Sub btnRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestore.Click

        If RestoreLoc.Checked = True Then
            _BackupPath = CLVar.GenTool.getExcelFile(".cyc|*.cyc", False)
            If _BackupPath = "" Then
                MessageBox.Show("Please select backup script", "Script not found")
                Exit Sub
            End If
        End If
        Try

            MakeUp(False)
            Me.CurrentBar.Style = ProgressBarStyle.Marquee
            Application.DoEvents()
            Me.btnStop.Visible = True
            CLVar.GenTool.CreateAuditHistory("Restore Database")
            If Not (ReadXMLRestore()) Then
                MessageBox.Show("Error Occured Please Try Again", "Error", _
                             MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                MessageBox.Show("Restore successfully done", "Success")
            End If
            Me.CurrentBar.Style = ProgressBarStyle.Continuous
            Me.OverallBar.Value = 0
            Me.btnStop.Visible = False
            CLVar.GenTool.GenConnString("Localhost", CLVar.localdbName, CLVar.LocaldbUsername, CLVar.LocaldbPassword)
        Catch ex As Exception
            MessageBox.Show("Error occured please try again", "Error")
        Finally
            MakeUp(True)
        End Try
    End Sub

    ''' <summary>
    ''' The click is processed only while a running loop pumps messages, as ReadXMLRestore does with
    ''' Application.DoEvents.
    ''' </summary>
    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click
        StopDataBaseBackup = True

    End Sub

End Class
