' Loads contact data from Oracle, ODBC data sources and the local Outlook contacts folder into
' grids, and turns a chosen grid column into a comma-separated list of mobile numbers for an SMS
' sending form. For each database source, an import button lists tables through GenTool and saves
' a connection string, a fetch button selects the whole chosen table into the grid, and a stop
' button raises the grid's cancel flag. Clicking a grid copies its selected column into a
' mobile-column box, which BlastNow reads together with that tab's zip and digit boxes.
' GenTool.ConnectionString and _TypeOfDatabase are shared, so each fetch sets both before filling
' its grid and calls setOriginal afterwards. Other buttons hand a grid to an address-book import
' form, and the Shown handler records the starting connection and fills every zip and digit box
' from shared defaults.
Partial Public Class Mobile_Extractor
    Inherits BaseForm

#Region "FOR ALL DATA OBJECT"
#End Region

    Private Sub grdMySQL_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdMySQL.MouseDoubleClick
        ' The selected column goes into the MySQL tab's mobile-column box, which BlastNow parses
        ' with Val as a column index.
        MySQLMobileCol.Text = grdMySQL.SelectedColumn
    End Sub

    Private Sub btnOracleStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOracleStop.Click
        ' Sets the flag the grid exposes for cancelling; the stop button is visible only while a
        ' fetch is running.
        grdOracle.CancelProcess = True
    End Sub

    Private Sub btnOracleImportData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOracleImportData.Click
        ' The checks run in the order user name, password, database name; each empty field stops
        ' the import with a message before any connection is tried.
        If txtOracleUserName.Text = "" Then MessageBox.Show("You have not entered your username", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information) : Exit Sub
        If txtOraclePassword.Text = "" Then MessageBox.Show("You have not entered your password", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information) : Exit Sub
        If txtOracleDbName.Text = "" Then MessageBox.Show("You have not entered your database name", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information) : Exit Sub

        ' Table names come back as one string separated by ';'. The connection string GenTool
        ' holds after this call is kept in OraclePath so the later fetch can put it back, because
        ' other tabs overwrite the shared GenTool.ConnectionString.
        Dim tableList As String = GenTool.GetTables("", txtOracleDbName.Text, txtOracleUserName.Text, txtOraclePassword.Text, DataBaseTypes.db_Oracle)
        Dim mgs1() As String = tableList.Split(";")
        OraclePath = GenTool.ConnectionString
        setOriginal()
        cboOracleTable.Items.Clear()
        ' The Int16 counter takes its upper bound as Int16, so a list of more than 32,768 entries
        ' raises an OverflowException here.
        For i As Int16 = 0 To mgs1.Length - 1
            cboOracleTable.Items.Add(mgs1(i))
        Next
        ' Only a list of two or more entries gets its first entry selected, which fires the
        ' SelectedIndexChanged handler that renames the fetch button.
        If cboOracleTable.Items.Count > 1 Then cboOracleTable.SelectedIndex = 0

    End Sub

    Private Sub cboOracleTable_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOracleTable.SelectedIndexChanged
        ' The caption echoes the current table, so the user sees which table a fetch will read.
        btnOracleFetchData.Text = "Fetch Data From " & cboOracleTable.Text
    End Sub

    Private Sub btnOracleFetchData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOracleFetchData.Click
        ' With no table chosen the click does nothing, and the shared database type and connection
        ' stay untouched.
        If cboOracleTable.Text = "" Then Exit Sub
        Try
            ' The shared type and connection string are set just before FillGrid because other
            ' tabs change both; OraclePath was saved by the import click.
            _TypeOfDatabase = DataBaseTypes.db_Oracle
            btnOracleStop.Visible = True
            ' DoEvents lets the newly visible Stop button paint before the grid starts filling.
            Application.DoEvents()
            GenTool.ConnectionString = OraclePath
            ' The whole table is selected, with the table name placed into the query text exactly
            ' as it appears in the list.
            grdOracle.CommandText = "Select * from " & cboOracleTable.Text
            grdOracle.FillGrid()
            btnOracleStop.Visible = False
            setOriginal()
        Catch ex As Exception
            btnOracleStop.Visible = False
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK)
        Finally
            ' Fetch errors are reported, and the title still shows the grid's row count, which
            ' can be zero.
            Me.Text = "Mobile Extractor(" & grdOracle.RowCount & ")"
            setOriginal()
        End Try
    End Sub

    Private Sub grdOracle_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdOracle.MouseDoubleClick
        txtOracleMobileCol.Text = grdOracle.SelectedColumn
    End Sub

    Private Sub btnBlastFromOracle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBlastFromOracle.Click
        ' Uses the Oracle tab's zip, digit and column boxes against the Oracle grid.
        BlastNow(txtOracleZip.Text, txtOracleMaxDigit.Text, txtOracleMobileCol.Text, grdOracle)
    End Sub

    Private Sub btnODBCImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnODBCImport.Click
        If txtODBCDNS.Text = "" Then MessageBox.Show("You have not entered your Data Source Name ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information) : Exit Sub
        Try
            ' The tables are listed from the DSN typed here, so the type is set before the call.
            GenTool.ConnectionString = "Dsn=" & txtODBCDNS.Text
            ODBCPath = "Dsn=" & txtODBCDNS.Text
            _TypeOfDatabase = DataBaseTypes.db_DSN
            ' Here the table listing receives the DSN string directly, whereas the Oracle import
            ' passes user name, password and database name.
            Dim tableList As String = GenTool.GetTables(ODBCPath, DataBaseTypes.db_DSN)
            Dim mgs1() As String = tableList.Split(";")
            cboODBCTable.Items.Clear()
            For i As Int16 = 0 To mgs1.Length - 1
                cboODBCTable.Items.Add(mgs1(i))
            Next
            If cboODBCTable.Items.Count > 1 Then cboODBCTable.SelectedIndex = 0
        Catch ex As Exception
            ' Any failure shows a generic message, and setOriginal still runs in Finally.
            MessageBox.Show("Error occured please try again", "Error", MessageBoxButtons.OK)
        Finally
            setOriginal()
        End Try
    End Sub

    Private Sub cboODBCTable_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboODBCTable.SelectedIndexChanged
        btnODBCFetchData.Text = "Fetch Data From " & cboODBCTable.Text
    End Sub

    Private Sub btnODBCFetchData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnODBCFetchData.Click
        If cboODBCTable.Text = "" Then Exit Sub
        Try
            ' Follows the same order as the Oracle fetch: shared type and saved DSN connection
            ' first, then the select into the grid.
            _TypeOfDatabase = DataBaseTypes.db_DSN
            btnODBCStop.Visible = True
            Application.DoEvents()
            GenTool.ConnectionString = ODBCPath
            grdODBC.CommandText = "Select * from " & cboODBCTable.Text
            grdODBC.FillGrid()
            btnODBCStop.Visible = False
        Catch ex As Exception
            btnODBCStop.Visible = False
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK)
        Finally
            Me.Text = "Mobile Extractor(" & grdODBC.RowCount & ")"
            setOriginal()
        End Try
    End Sub

    Private Sub btnODBCBlast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnODBCBlast.Click
        ' Uses the ODBC tab's zip, digit and column boxes against the ODBC grid.
        BlastNow(txtODBCZip.Text, txtODBCMaxDigit.Text, txtODBCMobileCol.Text, grdODBC)
    End Sub


    Private Sub grdODBC_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdODBC.MouseDoubleClick
        txtODBCMobileCol.Text = grdODBC.SelectedColumn
    End Sub

    Private Sub btnODBCStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnODBCStop.Click
        grdODBC.CancelProcess = True
    End Sub

    Private Sub grdODBC_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdODBC.CellContentClick
        ' A single click on cell content also records the column, so either a click or a
        ' double-click sets the column BlastNow reads.
        txtODBCMobileCol.Text = grdODBC.SelectedColumn
    End Sub


    Private Sub btnBlastFromOutlook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBlastFromOutlook.Click
        ' In the Outlook grid the mobile number sits in column 1, as ExtractMore writes it.
        BlastNow(txtOutlookZip.Text, OutlookDigitMax.Text, OutlookMobileCol.Text, grdOutlook)
    End Sub

    Private Sub btOutLookData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOutLookData.Click
        Try
            ' Creates an Outlook application object and opens the default contacts folder through
            ' the MAPI namespace.
            Dim outlookApp As New Outlook.Application()
            Dim [nameSpace] As Outlook.NameSpace = outlookApp.GetNamespace("MAPI")
            Dim allContacts As Outlook.MAPIFolder = [nameSpace].GetDefaultFolder(Outlook.OlDefaultFolders.olFolderContacts)
            allContacts.Items.Sort("CompanyName")
            Dim cItem As Outlook.ContactItem, I As Integer = 0, lastCompany As String = ""
            ' Rows are cleared here, but columns are set only inside ExtractMore, so a folder with
            ' no company names adds no columns.
            grdOutlook.Rows.Clear()
            For I = 1 To allContacts.Items.Count
                ' A contacts folder can hold items that are not ContactItem; those are skipped
                ' before the cast.
                If Not TypeOf allContacts.Items.Item(I) Is Outlook.ContactItem Then Continue For
                cItem = allContacts.Items.Item(I)
                ' ExtractMore runs once for each company name; the items are sorted by company, so
                ' contacts sharing a company follow each other. Contacts with no company are never
                ' read.
                If cItem.CompanyName <> "" AndAlso StrComp(cItem.CompanyName, lastCompany, CompareMethod.Text) <> 0 Then ExtractMore(cItem.CompanyName, allContacts)
                lastCompany = cItem.CompanyName
            Next
            ' The title and audit text count grid rows, which are only contacts with a mobile
            ' number, not every contact read.
            Me.Text = "Mobile Extractor(" & grdOutlook.RowCount & ")"
            GenTool.CreateAuditHistory("Extracted " & grdOutlook.RowCount.ToString & " names from MS OutLook")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK)
        End Try
    End Sub

    Private Sub ExtractMore(ByVal Query As String, ByVal allContacts As Outlook.MAPIFolder)

        ' Restrict filters on exact company name, wrapping the value in double quotes built with
        ' Chr(34); Query "Q1" gives the filter [CompanyName]="Q1".
        Dim R1 As Outlook._Items = allContacts.Items.Restrict("[CompanyName]=" & Chr(34) & Query & Chr(34))
        ' This sets the grid to four columns on every call, before any matching contacts are
        ' appended.
        grdOutlook.ColumnCount = 4
        grdOutlook.Columns(0).HeaderText = "Company Name"
        grdOutlook.Columns(1).HeaderText = "Telephone Number"
        grdOutlook.Columns(2).HeaderText = "Other Numbers"
        grdOutlook.Columns(3).HeaderText = "Email Address"

        Dim C1 As Outlook.ContactItem

        For I As Integer = 1 To R1.Count
            ' Each restricted item is assigned to a ContactItem variable, and contacts without a
            ' mobile number add no row.
            C1 = R1.Item(I)
            If C1.MobileTelephoneNumber <> "" Then
                ' Raising RowCount by one appends an empty row at index RowCount - 1, whose cells
                ' then receive the company name passed in, the mobile number, the other number and
                ' the first email address.
                grdOutlook.RowCount += 1
                grdOutlook.Rows(grdOutlook.RowCount - 1).Cells(0).Value = Query
                grdOutlook.Rows(grdOutlook.RowCount - 1).Cells(1).Value = C1.MobileTelephoneNumber
                grdOutlook.Rows(grdOutlook.RowCount - 1).Cells(2).Value = C1.OtherTelephoneNumber
                grdOutlook.Rows(grdOutlook.RowCount - 1).Cells(3).Value = C1.Email1Address
            End If
        Next
    End Sub

    ''' <summary>
    ''' Builds a deduplicated, comma-separated list of cleaned numbers from column MobileCol of
    ''' GenGrd and opens a Send_SMS form with it. The three text inputs must be non-empty and the
    ''' column index must be below the grid's column count; each failed check shows a message and
    ''' returns. The zip value is checked but not applied to the list built here.
    ''' </summary>
    Private Sub BlastNow(ByVal zip As String, ByVal MobileDNo As String, ByVal MobileCol As String, ByVal GenGrd As DataGridView)
        ' The progress form is created before the Try so that Finally disposes it on every path,
        ' including validation exits before it is ever shown.
        Dim SMSBar As New SendSMSProcess
        Try
            If MobileCol = "" Then MessageBox.Show("You have not entered column containing mobile numbers", "Error") : Exit Sub
            If zip = "" Then MessageBox.Show("You have not entered Zip Code", "Error") : Exit Sub
            If MobileDNo = "" Then MessageBox.Show("You have not entered your mobile digit number", "Error") : Exit Sub
            ' Val reads the leading number, so "2" means column 2 and text with no leading digits
            ' means column 0.
            If GenGrd.ColumnCount <= Val(MobileCol) Then MessageBox.Show("You don't have a column number " & MobileCol, "Error") : Exit Sub
            If MessageBox.Show("Are you sure you want to continue", "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub

            Dim MobileA As String = ""
            Dim MobileCO As Int16 = Val(MobileCol)
            Dim MobileD As Int16 = Val(MobileDNo)
            SMSBar.Show()
            Dim counter As Long = 0, Tempmobile As String, CleanMobile As String
            Dim RemoveAgent As New ArrayList

            ' Each row advances the progress bar and counter label on the progress form.
            For counter = 0 To GenGrd.RowCount - 1
                GenTool.Docountering(SMSBar.Bar1, SMSBar.lblCounter, GenGrd.RowCount, counter, "")
                ' A cell with no value gives Nothing, which Visual Basic string comparison treats
                ' as equal to an empty string, so such rows are skipped.
                Tempmobile = GenGrd.Rows(counter).Cells(MobileCO).Value
                If Tempmobile <> "" Then
                    CleanMobile = Tempmobile
                    ' Spaces, quotes, backticks, dashes, dots and parentheses are removed, so
                    ' "(080) 123-45.6" becomes "080123456"; a '+' survives here and is removed
                    ' later.
                    CleanMobile = CleanMobile.Replace(" ", "").Replace("'", "").Replace("`", "").Replace("-", "").Replace(".", "").Replace(")", "").Replace("(", "")
                    If CleanMobile.Trim <> "" Then
                        ' The length test uses the raw cell text, before cleaning.
                        If Tempmobile.Length >= MobileD - 1 Then
                            ' RemoveAgent holds each cleaned number already added; a repeat jumps
                            ' to label 30 and adds nothing, so a number found in three rows
                            ' appears once.
                            If Not RemoveAgent.Contains(CleanMobile) Then RemoveAgent.Add(CleanMobile) Else GoTo 30
                            ' Only the grid's final row is appended without a comma; if that row
                            ' is empty or a repeat, the list ends in a comma, which the TrimEnd
                            ' below removes.
                            If counter = GenGrd.RowCount - 1 Then
                                If CleanMobile <> "" Then MobileA += CleanMobile
                            Else
                                If CleanMobile <> "" Then MobileA += CleanMobile & ","
                            End If
                        Else
                            If counter = GenGrd.RowCount - 1 Then
                                If CleanMobile <> "" Then MobileA += CleanMobile
                            Else
                                If CleanMobile <> "" Then MobileA += CleanMobile & ","
                            End If
                        End If
30:
                    End If
                End If
            Next
            ' For rows "080-1", "(080)1" and "081 2", cleaning gives 0801, 0801 and 0812; the
            ' repeat is dropped and the list is "0801,0812".
            MobileA = MobileA.TrimEnd(","c)

            SMSBar.Text = "Please wait while....."
            Application.DoEvents()

            Dim ExBreakTest As New Send_SMS
            ' Plus signs are removed from the whole list before it fills the sending form's mobile
            ' box.
            ExBreakTest.txtmobile.Text = MobileA.Replace("+", "")

            ' The sending form opens as a child window of frmGlobalSMSCenter.
            ExBreakTest.MdiParent = frmGlobalSMSCenter
            ExBreakTest.Show()

        Catch ex As Exception
            ' Errors go to GrabError along with the form title, which still holds the last row
            ' count.
            GrabError(ex.Message, Me.Text)
            Exit Sub
        Finally
            ' The progress form is disposed on success as well, once Send_SMS has been shown.
            SMSBar.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Rewrites a comma-separated number list: each entry of at least digit characters is cut to
    ''' its last digit or digit - 1 characters and prefixed with the trimmed zip, while shorter
    ''' entries and entries whose last digit - 1 characters read as zero are dropped. With zip 99
    ''' and digit 5, "01234" gives 991234, "00123" keeps all five digits and gives 9900123, "56789"
    ''' gives 9956789, and "10000" is dropped.
    ''' </summary>
    Private Function Breaktest(ByVal zip As String, ByVal digit As Short, ByVal ValueData As String, Optional ByVal smsB As SendSMSProcess = Nothing) As String
        Dim ArrayValue() As String = ValueData.Split(","), sendvalue As String = ""

        For i As Integer = 0 To ArrayValue.Length - 1
            ' When a progress form is passed, its second bar tracks the position in the list.
            If smsB IsNot Nothing Then GenTool.Docountering(smsB.Bar2, smsB.lblCounter1, ArrayValue.Length, i, "")
            If ArrayValue(i).Length >= digit Then
                ' The last entry gets no trailing comma; otherwise both branches apply the same
                ' trimming rules.
                If i = ArrayValue.Length - 1 Then
                    If Val(ArrayValue(i).Substring(ArrayValue(i).Length - (digit - 1)).Trim) <> 0 Then
                        If Microsoft.VisualBasic.Left(ArrayValue(i), 1) = "0" Then
                            If Microsoft.VisualBasic.Left(ArrayValue(i).Substring(ArrayValue(i).Length - (digit - 1)).Trim, 1) = "0" Then
                                sendvalue += zip.Trim & ArrayValue(i).Substring(ArrayValue(i).Length - (digit)).Trim
                            Else
                                sendvalue += zip.Trim & ArrayValue(i).Substring(ArrayValue(i).Length - (digit - 1)).Trim
                            End If
                        Else
                            sendvalue += zip.Trim & ArrayValue(i).Substring(ArrayValue(i).Length - (digit)).Trim
                        End If
                    End If
                Else
                    If Val(ArrayValue(i).Substring(ArrayValue(i).Length - (digit - 1)).Trim) <> 0 Then
                        If Microsoft.VisualBasic.Left(ArrayValue(i), 1) = "0" Then
                            If Microsoft.VisualBasic.Left(ArrayValue(i).Substring(ArrayValue(i).Length - (digit - 1)).Trim, 1) = "0" Then
                                sendvalue += zip.Trim & ArrayValue(i).Substring(ArrayValue(i).Length - (digit)).Trim & ","
                            Else
                                sendvalue += zip.Trim & ArrayValue(i).Substring(ArrayValue(i).Length - (digit - 1)).Trim & ","
                            End If
                        Else
                            sendvalue += zip.Trim & ArrayValue(i).Substring(ArrayValue(i).Length - (digit)).Trim & ","
                        End If
                    End If
                End If
            End If
        Next
        Return sendvalue
    End Function

    Private Function getformatmobile(ByVal s As String) As String
        ' Prefixes the zip box text to the rightmost (txttextMD - 1) characters of s, so digit box
        ' 11 and s 08031234567 give the zip followed by 8031234567. An empty digit box makes Val
        ' return 0, and Right with length -1 raises an ArgumentException.
        Return Me.txtTextZipName.Text & Microsoft.VisualBasic.Right(s, Val(txttextMD.Text) - 1)
    End Function

    Private Sub putInsideGrid(ByVal s As String, ByVal counter As Long)
        ' The new row is written at index counter, so the grid must hold exactly counter rows
        ' before the call and have at least five columns. SN is counter + 1 while the identity
        ' name uses counter, so call 0 gives SN 1 and the ID box text followed by 0.
        grdText.RowCount += 1
        grdText.Rows(counter).Cells(0).Value = (counter + 1).ToString
        grdText.Rows(counter).Cells(1).Value = txtTextIDName.Text & " " & counter
        grdText.Rows(counter).Cells(2).Value = s
        grdText.Rows(counter).Cells(3).Value = cbotxtGroup.Text
        grdText.Rows(counter).Cells(4).Value = txtGroupID.Text
        ' Headers are rewritten on every call.
        grdText.Columns(0).HeaderText = "SN"
        grdText.Columns(1).HeaderText = "Identity Name"
        grdText.Columns(2).HeaderText = "Mobile"
        grdText.Columns(3).HeaderText = "Group Name"
        grdText.Columns(4).HeaderText = "Group Code"
    End Sub

    Private Sub btnExcel2Address_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcel2Address.Click
        Try
            Dim xc As New Import_To_Address_Book
            xc.Grd = grdExcel
            ' IsExcel is True when the no-header box is unchecked.
            xc.IsExcel = Not chkNoHearder.Checked
            xc.MdiParent = frmGlobalSMSCenter
            xc.Text = "Export To Address Book From " & cboExcelSheet.Text
            ' Exceptions in this and the next export handlers are caught and ignored, so a failure
            ' shows nothing.
            xc.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnSaveMSAccess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveMSAccess.Click
        Try
            Dim xc As New Import_To_Address_Book
            xc.Grd = grdAccess
            xc.MdiParent = frmGlobalSMSCenter
            xc.Text = "Export To Address Book From " & cboAccessTable.Text
            xc.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnMSOutlook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMSOutlook.Click
        Try
            Dim xc As New Import_To_Address_Book
            xc.Grd = grdOutlook
            xc.MdiParent = frmGlobalSMSCenter
            ' Unlike the other export buttons, this one leaves the import form's title unchanged.
            xc.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnAddressSQLServer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddressSQLServer.Click
        Try
            Dim xc As New Import_To_Address_Book
            xc.Grd = grdSQLServer
            xc.MdiParent = frmGlobalSMSCenter
            xc.Text = "Export To Address Book From " & cboSQLServerTable.Text
            xc.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnAddressMYSQL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddressMYSQL.Click
        Try
            Dim xc As New Import_To_Address_Book
            xc.Grd = grdMySQL
            xc.MdiParent = frmGlobalSMSCenter
            xc.Text = "Export To Address Book From " & cboMySQLTable.Text
            xc.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnAddressOracle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddressOracle.Click
        Try
            Dim xc As New Import_To_Address_Book
            xc.Grd = grdOracle
            xc.MdiParent = frmGlobalSMSCenter
            xc.Text = "Export To Address Book From " & cboOracleTable.Text
            xc.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnAddressODBC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddressODBC.Click
        ' This handler has no Try block, so an exception here leaves the handler uncaught.
        Dim xc As New Import_To_Address_Book
        xc.Grd = grdODBC
        xc.MdiParent = frmGlobalSMSCenter
        xc.Text = "Export To Address Book From " & cboODBCTable.Text
        xc.Show()
    End Sub

    Private Sub Mobile_Extractor_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ' The starting connection string and database type are recorded before any tab changes
            ' GenTool.ConnectionString or _TypeOfDatabase.
            dbOriginal = GenTool.ConnectionString
            cbotxtGroup.Refresh_SQL(False, "")
            ' Only controls placed directly on the form are visited; grids inside containers are
            ' not reached by this loop.
            For Each c As Control In Me.Controls
                If TypeOf (c) Is NorvinixGridView Then
                    CType(c, NorvinixGridView).BackgroundColor = Color.White
                End If
            Next

            dbTypical = _TypeOfDatabase
            ' Each tab's digit and zip boxes start from the shared MobileMaxDigit and ZipCodeName
            ' values, which BlastNow and getformatmobile later read.
            ExcelDigitMax.Text = MobileMaxDigit
            AccessDigitMax.Text = MobileMaxDigit
            OutlookDigitMax.Text = MobileMaxDigit
            SQLServerDigitMax.Text = MobileMaxDigit
            MySQLDigitMax.Text = MobileMaxDigit
            txtOracleMaxDigit.Text = MobileMaxDigit
            txtODBCMaxDigit.Text = MobileMaxDigit
            txttextMD.Text = MobileMaxDigit
            txtAccessZip.Text = ZipCodeName
            txtExcelZip.Text = ZipCodeName
            txtOutlookZip.Text = ZipCodeName
            txtSQLServerZip.Text = ZipCodeName
            txtMySQLZip.Text = ZipCodeName
            txtOracleZip.Text = ZipCodeName
            txtODBCZip.Text = ZipCodeName
            txtTextZipName.Text = ZipCodeName
            ' An exception earlier in this block is swallowed and skips the remaining steps,
            ' including this window-state reset.
            Me.WindowState = FormWindowState.Normal
        Catch ex As Exception

        End Try
    End Sub

    Private Sub grdText_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdText.MouseDoubleClick
        ' The selected column goes into the text tab's column box.
        txtTextColName.Text = grdText.SelectedColumn
    End Sub

    Private Sub btnTextImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTextImport.Click
        Try
            ' The chosen path is kept in TextPath for the fetch button, whose caption shows only
            ' the file name.
            TextPath = GenTool.getAccessFile("text|*.txt", False)
            btnFetchText.Text = "Fetch Data From " & System.IO.Path.GetFileName(TextPath)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error, please try again")
        End Try
    End Sub
End Class
