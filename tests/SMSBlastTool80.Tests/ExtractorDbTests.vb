' Mobile Extractor's MySQL and ODBC DSN tabs, read from the local MariaDB that tests/mariadb.sh starts
' (database smsextract, table contacts, DSN smsblasttool7), and the Tune form's account rows there.
Public Class ExtractorDbTests
    Private Shared Function OpenExtractor() As Mobile_Extractor
        StartAnswering()
        GenTool.setRealConnectionString()
        Dim f As New Mobile_Extractor
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    <Fact>
    Public Sub MySQLTabFetchesContactsIntoItsGrid()
        Dim f As Mobile_Extractor = OpenExtractor()
        f.MainTab.SelectedTab = f.MySQL
        f.txtMySQLHostName.Text = "127.0.0.1"
        f.txtMySQLdbname.Text = "smsextract"
        f.txtMySQLUsername.Text = "smsuser"
        f.txtMySQLPassword.Text = "smspass"
        f.btnImportMySQL.PerformClick()
        Assert.Equal("contacts", f.cboMySQLTable.Items(0))
        f.cboMySQLTable.SelectedIndex = 0
        f.btnFetchDataMySQL.PerformClick()
        Assert.Equal("Chidi Eze", f.grdMySQL.Rows(2).Cells(0).Value)
        Assert.Equal("08059876543", f.grdMySQL.Rows(1).Cells(1).Value)
        Assert.Equal(DataBaseTypes.SQL_Server_Compact_Edition, CLVar._TypeOfDatabase)
        f.Close()
    End Sub

    <Fact>
    Public Sub DsnTabFetchesContactsIntoItsGrid()
        Dim f As Mobile_Extractor = OpenExtractor()
        f.MainTab.SelectedTab = f.ODBC
        f.txtODBCDNS.Text = "smsblasttool7"
        f.btnODBCImport.PerformClick()
        Assert.Equal("contacts", f.cboODBCTable.Items(0))
        f.cboODBCTable.SelectedIndex = 0
        f.btnODBCFetchData.PerformClick()
        Assert.Equal("Ada Obi", f.grdODBC.Rows(0).Cells(0).Value)
        Assert.Equal("07061112222", f.grdODBC.Rows(2).Cells(1).Value)
        Assert.Equal(DataBaseTypes.SQL_Server_Compact_Edition, CLVar._TypeOfDatabase)
        f.Close()
    End Sub

    ' Runs one statement as MariaDB's root, which logs in only through the server's socket.
    Private Shared Function Root(ByVal sql As String) As Object
        Using conn As New Odbc.OdbcConnection("Driver={MySQL ODBC 3.51 Driver};SERVER=localhost;UID=root;SOCKET=/run/mysqld/mysqld.sock")
            conn.Open()
            Return New Odbc.OdbcCommand(sql, conn).ExecuteScalar()
        End Using
    End Function

    ' MariaDB's mysql.user is a view that takes a delete but refuses the tune's insert: the program's
    ' own account 'sa'@'localhost' must then still be there.
    <Fact>
    Public Sub TuneKeepsTheLocalAccountWhenTheServerRefusesItsNewRow()
        Root("CREATE OR REPLACE USER 'sa'@'localhost' IDENTIFIED BY 'old'")
        Root("CREATE OR REPLACE USER 'tuner'@'localhost' IDENTIFIED BY 'tunepass'")
        Root("GRANT ALL ON mysql.* TO 'tuner'@'localhost'")
        Try
            StartAnswering()
            Dim f As New X_Tune_MobileOffice_To_MySQL
            f.Show()
            f.cboDBType.SelectedIndex = 0
            f.txtMySQLUsername.Text = "tuner"
            f.txtMySQLPassword.Text = "tunepass"
            f.btnTune.PerformClick()
            Assert.False(f.ProcessStatus)
            Assert.Equal(1L, CLng(Root("SELECT COUNT(*) FROM mysql.global_priv WHERE user='sa' AND host='localhost'")))
        Finally
            Root("DROP USER IF EXISTS 'sa'@'localhost', 'tuner'@'localhost'")
            GenTool.setRealConnectionString()
        End Try
    End Sub
End Class
