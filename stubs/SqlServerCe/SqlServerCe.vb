' Stands in for System.Data.SqlServerCe (SQL Server Compact): SqlCeEngine, SqlCeConnection, SqlCeCommand and
' SqlCeDataAdapter hand on to SQLite (Mono.Data.Sqlite over the system libsqlite3). The connection string keeps
' only Data Source; the T-SQL forms the program sends that SQLite reads differently are rewritten (Translate).
Imports System.Globalization
Imports System.IO

Namespace System.Data.SqlServerCe

    Public Class SqlCeEngine
        Private ReadOnly _connectionString As String
        Public Sub New(ByVal connectionString As String)
            _connectionString = connectionString
        End Sub
        Public Sub CreateDatabase()
            SqliteConnection.CreateFile(SqlCeConnection.FilePath(_connectionString))
        End Sub
    End Class

    Public Class SqlCeConnection
        Implements IDisposable
        Friend ReadOnly Inner As SqliteConnection

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(FormatFunction))
            SqliteFunction.RegisterFunction(GetType(ConcatFunction))
            SqliteFunction.RegisterFunction(GetType(DateDiffFunction))
        End Sub
        Public Sub New(ByVal connectionString As String)
            ' As in SQL Server Compact, opening a missing database file fails; only SqlCeEngine creates one.
            Inner = New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = FilePath(connectionString), .FailIfMissing = True}.ToString)
        End Sub
        ' Data Source is the only key kept; Max Database Size, Password, Persist Security Info, Temp File Max Size
        ' and Max Buffer Size mean nothing to SQLite and are dropped.
        Friend Shared Function FilePath(ByVal connectionString As String) As String
            Dim b As New Common.DbConnectionStringBuilder With {.ConnectionString = connectionString}
            Return CStr(b("Data Source")).Replace("\"c, Path.DirectorySeparatorChar)
        End Function
        Public Sub Open()
            Inner.Open()
        End Sub
        Public Sub Close()
            Inner.Close()
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub
        ' Only "Tables" is asked for: one row per user table, typed "TABLE" as SQL Server Compact types them.
        Public Function GetSchema(ByVal collectionName As String) As DataTable
            Dim t As New DataTable(collectionName)
            Using a As New SqliteDataAdapter("select name as TABLE_NAME, 'TABLE' as TABLE_TYPE from sqlite_master where type='table' and name not like 'sqlite%'", Inner)
                a.Fill(t)
            End Using
            Return t
        End Function

        ' Rewrites, outside string literals, what SQL Server Compact (or the Access/MySQL text the program sends
        ' on its default branches) reads and SQLite does not, or reads differently.
        Friend Shared Function Translate(ByVal sql As String) As String
            Dim lits As New List(Of String)
            Dim keep = Function(v As String)
                           lits.Add(v)
                           Return ChrW(1) & (lits.Count - 1) & ChrW(1)
                       End Function
            Dim s As String = Regex.Replace(sql, "'(?:[^']|'')*'", Function(m) keep(m.Value))
            ' #date# literals and VB dates written unquoted become ISO text literals, like the stored dates.
            s = Regex.Replace(s, "#([^#]+)#", Function(m) keep(IsoDate(m.Groups(1).Value)))
            s = Regex.Replace(s, "\b\d{1,2}/\d{1,2}/\d{4}(?:\s+\d{1,2}:\d{2}(?::\d{2})?(?:\s*[AP]M)?)?", Function(m) keep(IsoDate(m.Value)), RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "(?<=[<>=]\s*)\d{4}-\d{2}-\d{2}\b", Function(m) keep("'" & m.Value & "'"))
            ' A compared literal holding a date in the culture's form (CStr of a Date) becomes ISO text.
            s = Regex.Replace(s, "(?<=[<>=]\s*)\x01(\d+)\x01", Function(m)
                                                                 Dim v As String = lits(CInt(m.Groups(1).Value))
                                                                 If Regex.IsMatch(v, "^'\d{1,2}/\d{1,2}/\d{4}[^']*'$") Then v = IsoDate(v.Trim("'"c))
                                                                 Return keep(v)
                                                             End Function)
            ' convert(nvarchar, X, 101) is mm/dd/yyyy text; a length, as in nvarchar(5), cuts it (mm/dd).
            s = Regex.Replace(s, "\bconvert\s*\(\s*n?varchar\s*(?:\(\s*(\d+)\s*\))?\s*,\s*([^,]+?)\s*,\s*101\s*\)", Function(m) If(m.Groups(1).Success, "substr(", "") & "strftime(" & keep("'%m/%d/%Y'") & "," & m.Groups(2).Value & ")" & If(m.Groups(1).Success, ",1," & m.Groups(1).Value & ")", ""), RegexOptions.IgnoreCase)
            ' String concatenation: & always, + next to a text literal (a numeric + stays arithmetic).
            s = Regex.Replace(s, "&", "||")
            s = Regex.Replace(s, "(?<=\x01\s*)\+|\+(?=\s*\x01)", "||")
            ' getdate()/now() and argument-less date()/time() give local time, as getdate() does on SQL Server Compact.
            s = Regex.Replace(s, "\b(?:getdate|now)\s*\(\s*\)", Function(m) "datetime(" & keep("'now'") & "," & keep("'localtime'") & ")", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "\b(date|time)\s*\(\s*\)", Function(m) m.Groups(1).Value & "(" & keep("'now'") & "," & keep("'localtime'") & ")", RegexOptions.IgnoreCase)
            ' left(X, n) is substr(X, 1, n) ("left" is a keyword to SQLite).
            s = Regex.Replace(s, "\bleft\s*\(\s*([^,]+?)\s*,", "substr($1,1,", RegexOptions.IgnoreCase)
            ' top N becomes a trailing LIMIT N; "delete * from" is "delete from".
            Dim top As Match = Regex.Match(s, "\btop\s+(\d+)\s", RegexOptions.IgnoreCase)
            If top.Success Then s = s.Remove(top.Index, top.Length) & " LIMIT " & top.Groups(1).Value
            s = Regex.Replace(s, "\bdelete\s+\*\s+from\b", "delete from", RegexOptions.IgnoreCase)
            Return Regex.Replace(s, "\x01(\d+)\x01", Function(m) lits(CInt(m.Groups(1).Value)))
        End Function
        Private Shared Function IsoDate(ByVal text As String) As String
            Dim d As Date = Date.Parse(text, CultureInfo.CurrentCulture)
            Return "'" & d.ToString(If(d.TimeOfDay = TimeSpan.Zero, "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss"), CultureInfo.InvariantCulture) & "'"
        End Function
    End Class

    Public Class SqlCeCommand
        Implements IDisposable
        Private ReadOnly _command As SqliteCommand
        Public Sub New(ByVal commandText As String, ByVal connection As SqlCeConnection)
            _command = New SqliteCommand(SqlCeConnection.Translate(commandText), connection.Inner)
        End Sub
        ' Values of the @name parameters in the command text (Parameters.AddWithValue).
        Public ReadOnly Property Parameters As SqlCeParameterCollection
            Get
                Return New SqlCeParameterCollection(_command.Parameters)
            End Get
        End Property
        ' The real count of rows inserted, changed or deleted.
        Public Function ExecuteNonQuery() As Integer
            Return _command.ExecuteNonQuery()
        End Function
        Public Sub Dispose() Implements IDisposable.Dispose
            _command.Dispose()
        End Sub
    End Class

    Public Class SqlCeParameterCollection
        Private ReadOnly _parameters As SqliteParameterCollection
        Friend Sub New(ByVal parameters As SqliteParameterCollection)
            _parameters = parameters
        End Sub
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            _parameters.AddWithValue(parameterName, value)
        End Sub
    End Class

    Public Class SqlCeDataAdapter
        Implements IDisposable
        Private ReadOnly _adapter As SqliteDataAdapter
        Public Sub New(ByVal selectCommandText As String, ByVal selectConnectionString As String)
            Me.New(selectCommandText, New SqlCeConnection(selectConnectionString))
        End Sub
        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As SqlCeConnection)
            _adapter = New SqliteDataAdapter(SqlCeConnection.Translate(selectCommandText), selectConnection.Inner)
        End Sub
        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Return _adapter.Fill(dataSet)
        End Function
        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return _adapter.Fill(dataTable)
        End Function
        Public Sub Dispose() Implements IDisposable.Dispose
            _adapter.Dispose()
        End Sub
    End Class

    ' concat(...), the Access datediff(interval, d1, d2) and format(date, 'yyyy-mm-dd' / 'hh:mm:ss AMPM') that the
    ' program sends; SQLite 3.40 has no concat or datediff, and its format() is printf.
    <SqliteFunction(Name:="format", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class FormatFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If Not IsDate(args(0)) Then Return args(0)
            Return Format(CDate(args(0)), Regex.Replace(CStr(args(1)), "(?<!h:)mm", "MM").Replace("AMPM", "tt"))
        End Function
    End Class

    <SqliteFunction(Name:="concat", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend Class ConcatFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Return String.Concat(args.Where(Function(a) Not IsDBNull(a)).Select(Function(a) CStr(a)))
        End Function
    End Class

    <SqliteFunction(Name:="datediff", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Friend Class DateDiffFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If Not IsDate(args(1)) OrElse Not IsDate(args(2)) Then Return DBNull.Value
            Return DateDiff(CStr(args(0)), CDate(args(1)), CDate(args(2)))
        End Function
    End Class

End Namespace
