' Loads tabular data from one of four sources into a grid on this form: an Excel worksheet, an
' Access file, a SQL Server database or a MySQL database. The user double-clicks a grid column to
' choose it as the mobile column, then hands the country-code text, digit limit, column and grid
' to BlastNow. For the database sources, a first click lists the tables and stores the source's
' connection string in AccessPath, SQLServerPath or MySQLpath. The fetch button reads that stored
' string, so listing must come before fetching. Fetching briefly points the shared
' GenTool.ConnectionString and _TypeOfDatabase at the source, and setOriginal then restores the
' application's own database.
Imports System.Data.SqlClient
Imports System.Data.OracleClient
Imports System.DirectoryServices
Imports System.Data.SqlServerCe
Imports SMS_Blast_Tool_8._0.Mobile_Extractor
Imports SMS_Blast_Tool_8._0.Login

Partial Public Class Mobile_Extractor
    Inherits BaseForm

#Region "Excel"
    ''' <summary>
    ''' OpenWorkBook fills cboExcelSheet with the workbook's sheets and returns the path. If it
    ''' throws, the error is ignored and ExcelPath keeps its earlier value.
    ''' </summary>
    Private Sub btnAddExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddExcel.Click
        Try
            ExcelPath = GenTool.OpenWorkBook(cboExcelSheet)
            ' The first sheet is selected only when there are two or more entries. With a single
            ' entry nothing is selected, so the fetch check below stops until the user picks it.
            If cboExcelSheet.Items.Count > 1 Then cboExcelSheet.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboExcelSheet_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboExcelSheet.SelectedIndexChanged
        btnFExcel.Text = "Fetch Data From " & cboExcelSheet.Text
    End Sub
    Private Sub btnFExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFExcel.Click
        Try
            ' In range mode both boxes must give a nonzero Val. Val returns 0 for empty or
            ' non-numeric text such as "abc", while "12x" gives 12.
            If NorvinixCheckBox1.Checked AndAlso (Val(txtColumnRange.Text) = 0 OrElse Val(txtRowRange.Text) = 0) Then
                MessageBox.Show("You have to enter both rows and columns in your excel worksheet", _
                                "Complete entry please")
                Exit Sub
            End If
            ' Needs both a selected sheet and a workbook path, since the import takes the sheet by
            ' position and the file by path.
            If cboExcelSheet.SelectedIndex < 0 Or ExcelPath = "" Then
                MessageBox.Show("Make proper selections before you try again", "Error", MessageBoxButtons.OK, _
                                MessageBoxIcon.Information)

                Exit Sub
            End If
            btnStopExcel.Visible = True
            ' The grid's header row is shown exactly when chkNoHearder is checked.
            grdExcel.ColumnHeadersVisible = chkNoHearder.Checked
            ' Lets the stop button paint before the import runs on the UI thread.
            Application.DoEvents()
            grdExcel.Start = True
            If Not NorvinixCheckBox1.Checked Then
                ' The worksheet number is one-based, so combo index 0 becomes sheet 1.
                GenTool.ImportExcel2DataGrid(grdExcel, ExcelPath, cboExcelSheet.SelectedIndex + 1, _
                                         chkNoHearder.Checked, chkIsExcelCSV.Checked) ' Fetch this worksheet
            Else
                ' The range form also passes the row and column counts from the two text boxes,
                ' parsed with Val.
                GenTool.ImportExcel2DataGrid(grdExcel, ExcelPath, cboExcelSheet.SelectedIndex + 1, _
                                         Val(txtRowRange.Text), Val(txtColumnRange.Text), chkNoHearder.Checked, chkIsExcelCSV.Checked) ' Fetch this worksheet
            End If

            btnStopExcel.Visible = False
            grdExcel.Start = False
            MessageBox.Show("Extraction Done successfuly", "OK")
        Catch ex As Exception
            ' GrabError is given the exception message and the form caption before the generic
            ' message box appears.
            GrabError(ex.Message, Me.Text)
            MessageBox.Show("Error occured please try again", "Error!")
        End Try
    End Sub
    Private Sub btnStopExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStopExcel.Click
        ' Sets the form-level StopProcess flag. This handler does nothing else.
        StopProcess = True
    End Sub
    Private Sub btnBlastFromExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBlastFromExcel.Click
        ' BlastNow gets the raw text of the country-code, digit-limit and mobile-column boxes
        ' together with the grid that holds the data. Each source region passes its own set.
        BlastNow(txtExcelZip.Text, ExcelDigitMax.Text, ExcelMobileCol.Text, grdExcel)
    End Sub

    Private Sub grdExcel_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdExcel.MouseDoubleClick
        ' The column index picked by double-click is stored as text, ready for BlastNow.
        ExcelMobileCol.Text = CStr(grdExcel.SelectedColumn)
    End Sub
#End Region

#Region "MS Access"
    Private Sub btnImportAccess_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnImportAccess.Click
        Dim TableList() As String
        Dim ii As Int16
        ' GetTables returns all table names as one string separated by semicolons, for example
        ' "Customers;Orders", which becomes two combo items.
        Dim MyChar() As Char = {";"c}
        Try
            ' An empty return means no file was chosen, and the handler leaves without touching
            ' the table list.
            AccessPath = GenTool.getAccessFile("Microsoft Access|*.mdb;*.mdbx", False)
            If AccessPath = "" Then Exit Sub
            ' Builds a Jet 4.0 OLE DB connection string. The database password is added only when
            ' the password box has text.
            If txtPasswordMSAccess.Text = "" Then
                LocalDBPath = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & AccessPath & _
                              ";Persist Security Info=False"
            Else
                LocalDBPath = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & AccessPath & _
                              ";Jet OLEDB:Database Password=" & txtPasswordMSAccess.Text
            End If
            ' This string is used only for listing tables. The fetch handler rebuilds an
            ' equivalent one from AccessPath and the password box, so a password changed in
            ' between takes effect on fetch.
            TableList = GenTool.GetTables(LocalDBPath, CLVar.DataBaseTypes.db_ACCESS).Split(MyChar)
            cboAccessTable.Items.Clear()
            For ii = 0 To TableList.Length - 1
                cboAccessTable.Items.Add(TableList(ii))
            Next
            If cboAccessTable.Items.Count > 1 Then cboAccessTable.SelectedIndex = 0
        Catch ex As Exception
            MessageBox.Show("Error occured please try again", "Error", MessageBoxButtons.OK)
        End Try
    End Sub
    Private Sub cboAccessTable_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboAccessTable.SelectedIndexChanged
        btnFetchDataAccess.Text = "Fetch Data From " & cboAccessTable.Text
    End Sub
    ''' <summary>
    ''' Puts back the connection string and database type held in dbOriginal and dbTypical. Every
    ''' fetch handler calls it so that code sharing GenTool does not keep using the imported source.
    ''' </summary>
    Private Sub setOriginal()
        GenTool.ConnectionString = dbOriginal
        _TypeOfDatabase = dbTypical
    End Sub
    Private Sub btnFetchDataAccess_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFetchDataAccess.Click
        If cboAccessTable.Text = "" Then Exit Sub
        Try
            btnAccessStop.Visible = True
            Application.DoEvents()
            ' The database type and connection string are switched to the Access file just before
            ' FillGrid and restored right after it.
            _TypeOfDatabase = DataBaseTypes.db_ACCESS
            If txtPasswordMSAccess.Text = "" Then
                GenTool.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & AccessPath & _
                              ";Persist Security Info=False"
            Else
                GenTool.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & AccessPath & _
                              ";Jet OLEDB:Database Password=" & txtPasswordMSAccess.Text
            End If

            ' The selected combo text is joined directly into the query, so choosing Customers
            ' gives "Select * from Customers".
            grdAccess.CommandText = "Select * from " & cboAccessTable.Text
            grdAccess.FillGrid()
            ' setOriginal runs both here and in Finally, so the shared connection is restored even
            ' when FillGrid throws. Any such exception is otherwise ignored.
            setOriginal()

            btnAccessStop.Visible = False
        Catch ex As Exception

        Finally
            ' The caption shows the grid's row count whether or not the fetch succeeded, for
            ' example "Mobile Extractor(250)".
            Me.Text = "Mobile Extractor(" & grdAccess.RowCount & ")"
            setOriginal()
        End Try
    End Sub
    Private Sub btnAccessStop_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAccessStop.Click
        ' Sets the grid's own CancelProcess flag, unlike the Excel stop button, which uses the
        ' form-wide StopProcess.
        grdAccess.CancelProcess = True
    End Sub
    Private Sub grdAccess_MouseDoubleClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles grdAccess.MouseDoubleClick
        AccessMobileCol.Text = CStr(grdAccess.SelectedColumn)
    End Sub
    Private Sub btnBlastFromAccess_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBlastFromAccess.Click
        BlastNow(txtAccessZip.Text, AccessDigitMax.Text, AccessMobileCol.Text, grdAccess)
    End Sub
#End Region

#Region "Microsoft SQL Server"
    Private Sub btnSQLServerStop_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSQLServerStop.Click
        grdSQLServer.CancelProcess = True
    End Sub
    Private Sub btnBlastFromSQLServer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBlastFromSQLServer.Click
        BlastNow(txtSQLServerZip.Text, SQLServerDigitMax.Text, SQLServerMobileCol.Text, grdSQLServer)
    End Sub

    Private Sub btnImportSQLSERVER_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnImportSQLSERVER.Click
        Dim TableList() As String
        Dim ii As Int16
        Dim MyChar() As Char = {";"c}
        ' SQL Server needs only a database name and a host here, and the username and password may
        ' be blank. This handler has no Try, so an exception from GetTables leaves the handler.
        If txtSQLServerdbName.Text = "" Then
            MessageBox.Show("You have not entered your database name", "Error", MessageBoxButtons.OK, _
                            MessageBoxIcon.Information)
            Exit Sub
        End If
        If txtSQLServerHostName.Text = "" Then
            MessageBox.Show("You have not entered your host name", "Error", MessageBoxButtons.OK, _
                            MessageBoxIcon.Information)
            Exit Sub
        End If
        TableList = GenTool.GetTables(txtSQLServerHostName.Text, txtSQLServerdbName.Text, txtSQLServerUsername.Text,
                                      txtSQLServerPassword.Text, CLVar.DataBaseTypes.db_MSSQL).Split(MyChar)
        ' Keeps whatever connection string GetTables left in GenTool.ConnectionString before
        ' setOriginal overwrites it. The fetch handler depends on this saved value.
        SQLServerPath = GenTool.ConnectionString
        setOriginal()
        cboSQLServerTable.Items.Clear()
        For ii = 0 To TableList.Length - 1
            cboSQLServerTable.Items.Add(TableList(ii))
        Next
        If cboSQLServerTable.Items.Count > 1 Then cboSQLServerTable.SelectedIndex = 0
    End Sub
    Private Sub btnFetchDataSQLServer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFetchDataSQLServer.Click
        If cboSQLServerTable.Text = "" Then Exit Sub
        Try
            _TypeOfDatabase = DataBaseTypes.db_MSSQL
            btnSQLServerStop.Visible = True
            Application.DoEvents()
            ' Reuses the string saved when the tables were listed. An empty SQLServerPath here
            ' means the tables were never listed.
            GenTool.ConnectionString = SQLServerPath
            grdSQLServer.CommandText = "Select * from " & cboSQLServerTable.Text
            grdSQLServer.FillGrid()
            setOriginal()
            btnSQLServerStop.Visible = False
        Catch ex As Exception

        Finally
            Me.Text = "Mobile Extractor(" & grdSQLServer.RowCount & ")"
            setOriginal()
        End Try
    End Sub
    Private Sub cboSQLServerTable_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboSQLServerTable.SelectedIndexChanged
        btnFetchDataSQLServer.Text = "Fetch Data From " & cboSQLServerTable.Text
    End Sub
    Private Sub grdSQLServer_MouseDoubleClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles grdSQLServer.MouseDoubleClick
        SQLServerMobileCol.Text = CStr(grdSQLServer.SelectedColumn)
    End Sub
#End Region

#Region "MySQL"
    Private Sub btnMySQLStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMySQLStop.Click
        grdMySQL.CancelProcess = True
    End Sub
    Private Sub btnBlastFromMySQL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBlastFromMySQL.Click
        BlastNow(txtMySQLZip.Text, MySQLDigitMax.Text, MySQLMobileCol.Text, grdMySQL)
    End Sub
    Private Sub btnImportMySQL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportMySQL.Click
        Dim TableList() As String
        Dim ii As Int16
        Dim MyChar() As Char = {";"c}
        Try
            ' MySQL requires all four fields, checked in this order, and shows one message for the
            ' first empty field.
            If txtMySQLUsername.Text = "" Then
                MessageBox.Show("You have not entered your username", "Error", MessageBoxButtons.OK, _
                                MessageBoxIcon.Information)
                Exit Sub
            End If
            If txtMySQLPassword.Text = "" Then
                MessageBox.Show("You have not entered your password", "Error", MessageBoxButtons.OK, _
                                MessageBoxIcon.Information)
                Exit Sub
            End If
            If txtMySQLdbname.Text = "" Then
                MessageBox.Show("You have not entered your database name", "Error", MessageBoxButtons.OK, _
                                MessageBoxIcon.Information)
                Exit Sub
            End If
            If txtMySQLHostName.Text = "" Then
                MessageBox.Show("You have not entered your host name", "Error", MessageBoxButtons.OK, _
                                MessageBoxIcon.Information)
                Exit Sub
            End If
            ' MySQL tables are listed through the db_ODBC3_5 database type, and the same type is
            ' set again when fetching.
            TableList = GenTool.GetTables(txtMySQLHostName.Text, txtMySQLdbname.Text, txtMySQLUsername.Text, _
                                          txtMySQLPassword.Text, CLVar.DataBaseTypes.db_ODBC3_5).Split(MyChar)
            ' The same pattern as SQL Server: the string left by GetTables is saved in MySQLpath
            ' before the shared connection is restored.
            MySQLpath = GenTool.ConnectionString
            setOriginal()
            cboMySQLTable.Items.Clear()
            For ii = 0 To TableList.Length - 1
                cboMySQLTable.Items.Add(TableList(ii))

            Next
            ' As with the other sources, only lists with two or more tables get an automatic first
            ' selection.
            If cboMySQLTable.Items.Count > 1 Then cboMySQLTable.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub
    Private Sub cboMySQLTable_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMySQLTable.SelectedIndexChanged
        btnFetchDataMySQL.Text = "Fetch Data From " & cboMySQLTable.Text
    End Sub
    Private Sub btnFetchDataMySQL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFetchDataMySQL.Click
        If cboMySQLTable.Text = "" Then Exit Sub
        Try
            _TypeOfDatabase = DataBaseTypes.db_ODBC3_5
            btnMySQLStop.Visible = True
            Application.DoEvents()
            ' Uses the string saved when the tables were listed, then fetches the whole table and
            ' restores the shared connection in both paths.
            GenTool.ConnectionString = MySQLpath
            grdMySQL.CommandText = "Select * from " & cboMySQLTable.Text
            grdMySQL.FillGrid()
            setOriginal()
            btnMySQLStop.Visible = False
        Catch ex As Exception

        Finally
            Me.Text = "Mobile Extractor(" & grdMySQL.RowCount & ")"
            setOriginal()
        End Try
    End Sub
#End Region

End Class
