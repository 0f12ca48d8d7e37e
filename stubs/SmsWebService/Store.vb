' Stands in for the database of the vendor's SMS web service (see Program.vb for how to start it): a SQLite file
' through Debian Mono's Mono.Data.Sqlite, holding the accounts (clienthistory), credit (clienthistory.smsQty),
' resellers, old-version accounts waiting to be moved (oldaccounts), schedules, routes, updates, the server copies of
' addressgroup/addressbook and the outbox of accepted sends. now() and datediff() are added for the MySQL-flavoured
' SQL the program sends.
Module Store
    Private Db As SqliteConnection

    Const Schema As String = "CREATE TABLE IF NOT EXISTS clienthistory (UniqueCode text PRIMARY KEY, cUniqueCode text, webUsername text COLLATE NOCASE UNIQUE, " & _
        "webPassword text, CompanyName text, CompanyAddress text, ContactPerson text, contactEmail text, contactPhone text, contactReligion text, " & _
        "contactCountry text, DOB text, passwordHint text, netSecurityNameAsnwer text, webAccess int DEFAULT 0, route int DEFAULT 0, " & _
        "resellerNo int DEFAULT 0, BundleNo text, bundleName text, registeredVersion int DEFAULT 0, IsReseller int DEFAULT 0, dbNet int DEFAULT 0, " & _
        "smsQty int DEFAULT 0, companyStatus int DEFAULT 1, displayMessage text DEFAULT '', dateStarted text, renewedDate text, expiryDate text);" & _
        "CREATE TABLE IF NOT EXISTS clientsubhistory (sysID INTEGER PRIMARY KEY, UniqueCode text, cUniqueCode text, DateRegistered text);" & _
        "CREATE TABLE IF NOT EXISTS resellers (resellerCode INTEGER PRIMARY KEY, uniqueCode text, webusername text, Password text, companyName text, " & _
        "companyAddress text, companywebSite text, emailAddress text, mobileNumber text, paaccountName text, paaccountNumber text, pabankBranch text, " & _
        "pabankName text, pacurrencyName text, paMessage text, ptqty text, ptamt text, showResellerModule text DEFAULT '0', splashScreen text, aboutusScreen text);" & _
        "CREATE TABLE IF NOT EXISTS schedules (sysID INTEGER PRIMARY KEY, UniqueCode text, cUniqueCode text, TransCode text, sDate text, sTime text, " & _
        "DateSaved text, TimeSaved text, Message text, Mobile text, alphaTag text, Status text, expiryDate text, MsgType text, dateModified text, HostComputer text);" & _
        "CREATE TABLE IF NOT EXISTS schedulessystem (sysID INTEGER PRIMARY KEY, TransCode text, UniqueCode text, Mobile text, Status text);" & _
        "CREATE TABLE IF NOT EXISTS reportcode (sysID INTEGER PRIMARY KEY, Code text, Description text);" & _
        "CREATE TABLE IF NOT EXISTS routes (RouteID INTEGER PRIMARY KEY, RouteName text);" & _
        "CREATE TABLE IF NOT EXISTS updates (sysID INTEGER PRIMARY KEY, Version int, FileBody text, Message text, FileName text, ResellerNo int DEFAULT 0, " & _
        "SqlScript text, BundleName text DEFAULT 'sms');" & _
        "CREATE TABLE IF NOT EXISTS addressgroup (sysID INTEGER PRIMARY KEY, UniqueCode text, cUniqueCode text, DbType int, TransCode text, GroupName text, " & _
        "IsPublic int, UserID int, IsGenerated int, uploadstatus int);" & _
        "CREATE TABLE IF NOT EXISTS addressbook (sysID INTEGER PRIMARY KEY, UniqueCode text, cUniqueCode text, DbType int, TransCode text, Surname text, " & _
        "Othernames text, Mobile text, DOB text, EmailAddress text, GeneralNote text, GroupID text, UserID int, GName text, Status int);" & _
        "CREATE TABLE IF NOT EXISTS outbox (sysID INTEGER PRIMARY KEY, Method text, UniqueCode text, cUniqueCode text, Mobile text, Message text, " & _
        "SenderName text, MsgType text, TransCode text, HostComputer text, Units int, DateSent text);" & _
        "CREATE TABLE IF NOT EXISTS oldaccounts (CompanyName text, CompanyAddress text, ContactPerson text, contactEmail text, contactPhone text, " & _
        "username text, password text, contactReligion text, contactCountry text, DOB text, passwordHint text, route int DEFAULT 0, " & _
        "IsReseller int DEFAULT 0, resellerNo int DEFAULT 0, moved int DEFAULT 0);" & _
        "INSERT OR IGNORE INTO routes VALUES (1, 'Standard route');INSERT OR IGNORE INTO routes VALUES (2, 'Priority route');" & _
        "INSERT OR IGNORE INTO resellers (resellerCode, companyName, ptqty, ptamt, pacurrencyName) VALUES (0, 'SMS web service (local stand-in)', '0,100,500', '2,1.5,1', 'NGN')"

    Sub Open(ByVal file As String)
        SqliteFunction.RegisterFunction(GetType(NowFunction))
        SqliteFunction.RegisterFunction(GetType(DateDiffFunction))
        Db = New SqliteConnection("Data Source=" & file)
        Db.Open()
        For Each s As String In Schema.Split(";"c)
            Exec(s)
        Next
    End Sub

    Private Function Cmd(ByVal sql As String, ByVal a As Object()) As SqliteCommand
        Dim c As New SqliteCommand(sql, Db)
        For i As Integer = 0 To a.Length - 1
            c.Parameters.AddWithValue("@p" & i, If(a(i), DBNull.Value))
        Next
        Return c
    End Function

    Function Exec(ByVal sql As String, ByVal ParamArray a As Object()) As Integer
        Using c As SqliteCommand = Cmd(sql, a)
            Return c.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>First value of the first row, Nothing when there is no row or it is null.</summary>
    Function Scalar(ByVal sql As String, ByVal ParamArray a As Object()) As Object
        Using c As SqliteCommand = Cmd(sql, a)
            Dim v As Object = c.ExecuteScalar()
            Return If(IsDBNull(v), Nothing, v)
        End Using
    End Function

    ''' <summary>The rows as a DataSet (NewDataSet/Table) with text columns, as the callers read them by position.</summary>
    Function Query(ByVal sql As String, ByVal ParamArray a As Object()) As DataSet
        Dim t As New DataTable("Table")
        Using c As SqliteCommand = Cmd(sql, a), r As SqliteDataReader = c.ExecuteReader()
            For i As Integer = 0 To r.FieldCount - 1
                t.Columns.Add(If(t.Columns.Contains(r.GetName(i)), r.GetName(i) & i, r.GetName(i)), GetType(String))
            Next
            While r.Read()
                Dim row As DataRow = t.NewRow()
                For i As Integer = 0 To r.FieldCount - 1
                    If Not r.IsDBNull(i) Then row(i) = Convert.ToString(r.GetValue(i), Globalization.CultureInfo.InvariantCulture)
                Next
                t.Rows.Add(row)
            End While
        End Using
        Dim ds As New DataSet("NewDataSet")
        ds.Tables.Add(t)
        Return ds
    End Function

    ''' <summary>The first row as column name -> value, Nothing when there is none.</summary>
    Function Row(ByVal sql As String, ByVal ParamArray a As Object()) As Dictionary(Of String, Object)
        Using c As SqliteCommand = Cmd(sql, a), r As SqliteDataReader = c.ExecuteReader()
            If Not r.Read() Then Return Nothing
            Dim d As New Dictionary(Of String, Object)
            For i As Integer = 0 To r.FieldCount - 1
                d(r.GetName(i)) = r.GetValue(i)
            Next
            Return d
        End Using
    End Function

    Function Columns(ByVal table As String) As HashSet(Of String)
        Dim h As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        For Each r As DataRow In Query("PRAGMA table_info(" & table & ")").Tables(0).Rows
            h.Add(r("name"))
        Next
        Return h
    End Function
End Module

<SqliteFunction(Name:="now", Arguments:=0, FuncType:=FunctionType.Scalar)>
Public Class NowFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(ByVal args As Object()) As Object
        Return Date.Now.ToString("yyyy-MM-dd HH:mm:ss")
    End Function
End Class

''' <summary>MySQL datediff(a, b): whole days from b to a.</summary>
<SqliteFunction(Name:="datediff", Arguments:=2, FuncType:=FunctionType.Scalar)>
Public Class DateDiffFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(ByVal args As Object()) As Object
        Dim a, b As Date
        If Date.TryParse(Convert.ToString(args(0)), a) AndAlso Date.TryParse(Convert.ToString(args(1)), b) Then Return CLng((a.Date - b.Date).TotalDays)
        Return DBNull.Value
    End Function
End Class
