' Gathers helper routines that the application's forms call: first-run setup of the local SQL
' Server Compact database, a Windows shortcut builder, parsing of server replies, discovery of the
' web service address, folder creation, a save dialog, and moving grid data to and from Excel
' through COM automation. setRealConnectionString builds the connection string and, when the
' database file is missing, hands off to createDateObjects, which runs an embedded script.
' MakeSoapLink depends on MakeLink and getServerPath to pick the service address. The two Excel
' routines drive a SendSMSProcess progress form and poll a cancel flag between rows.
Imports IWshRuntimeLibrary
Imports System.IO
Imports System.Data.SqlServerCe
Partial Public Class NorvinixFunctions


    Public Sub setRealConnectionString()

        ' The type is forced to Compact Edition just before it is tested, so the embedded-file
        ' branch is the one taken.
        CLVar._TypeOfDatabase = CLVar.DataBaseTypes.SQL_Server_Compact_Edition
        If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.SQL_Server_Compact_Edition Then

            ' The .sdf lives beside the executable, so the database follows the install folder
            ' rather than the user profile.
            GenTool.ConnectionString = "Data Source=" + _
           Application.StartupPath + "\xsmsblaster1.sdf;Max Database Size=4000;Password=YOUR_DB_PASSWORD;Persist Security Info=True;Temp File Max Size=4000;Max Buffer Size=60969"
            ' The database is created and filled only when the file is missing; a run whose script
            ' fails partway removes the file, so a later start runs the script again.
            If File.Exists(Application.StartupPath + "\xsmsblaster1.sdf") = False Then
                Dim en As New SqlCeEngine(GenTool.ConnectionString)
                en.CreateDatabase()
                createDateObjects()
            End If
        Else
            GenTool.GenConnString()

        End If

    End Sub
    ''' <summary>
    ''' Runs the embedded creation script one batch at a time on a single open connection, advancing
    ''' the creator form's progress bar as it goes.
    ''' </summary>
    Private Sub createDateObjects()
        Dim dbCreator As New X_DB_Creator

        ' The script is cut at every "GO" separator; pieces that come out empty are skipped by the
        ' check below.
        Dim x() As String = Split(My.Resources.dbString, "GO")


        dbCreator.Show()
        Try
            Using myConn As New SqlCeConnection(CLVar._ConnectionString)
            myConn.Open()
            For i As Integer = 0 To x.Length - 1
                _CommandText = x(i)
                ' The bar's maximum is the last index, so with 5 pieces it runs 0 to 4 and reaches
                ' full on the last piece.
                Docountering(dbCreator.PBar, Nothing, x.Length - 1, i, "")
                If _CommandText <> "" Then
                    Dim cmd As New SqlCeCommand(_CommandText, myConn)
                    ' If a statement throws, the remaining pieces are not run; the error is
                    ' reported and the database file is removed.
                    cmd.ExecuteNonQuery()
                End If
                ' Lets the creator form repaint between statements, since the whole script runs on
                ' the UI thread.
                Application.DoEvents()
            Next
            End Using
        Catch ex As Exception
            MessageBox.Show("Error occured please try again", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            If File.Exists(Application.StartupPath + "\xsmsblaster1.sdf") Then File.Delete(Application.StartupPath + "\xsmsblaster1.sdf")
        Finally
            ' The creator form is disposed whether the script finished or failed.
            dbCreator.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Builds a .lnk file through the Windows Script Host object model; returns False when the user
    ''' declines to create the folder or when any step throws.
    ''' </summary>
    Public Function CreateShortCut(ByVal shortcutName As String, _
    ByVal creationDir As String, _
    ByVal targetFullpath As String, _
    ByVal workingDir As String, _
    ByVal iconFile As String, _
    ByVal iconNumber As Integer) As Boolean

        'This function creates a shortcut pointing to targetFullpath
        'and places it in creationDir. 
        Dim newShortcut As IWshShortcut
        Dim wshShell As WshShellClass

        Try
            wshShell = New WshShellClass()
            ' check if you have that directory
            If Not Directory.Exists(creationDir) Then
                Dim answer As MsgBoxResult = MsgBox(creationDir & " does not exist. Do you wish to create it?", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
                If answer = MsgBoxResult.Yes Then
                    Directory.CreateDirectory(creationDir)
                Else
                    Return False
                End If
            End If

            newShortcut = wshShell.CreateShortcut(creationDir & "\" & shortcutName & ".lnk")
            newShortcut.TargetPath = targetFullpath
            ' A window style of 1 opens the target in a normal window.
            newShortcut.WindowStyle = 1
            newShortcut.Description = shortcutName
            newShortcut.WorkingDirectory = workingDir
            ' Script Host expects the icon as "file, index", so an icon number of 0 gives
            ' "app.exe, 0".
            newShortcut.IconLocation = iconFile & ", " & iconNumber
            newShortcut.Save()
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Turns a raw "text|code" server reply into the string callers display. With "OK|1" it returns
    ''' "1", with "Busy|2" it returns "SERVER RETURNS~~~Busy", and with any other code or no "|" it
    ''' returns the text before the first "|". An empty reply is reported as a time-out.
    ''' </summary>
    Public Function ExtractResult(ByVal x As String) As String
        If x = "" Then Return "Internet time out,please try later"
        Dim jj() As String = x.Split("|")
        Try
            If jj.Length > 1 Then
                ' Val reads a non-numeric code as 0, which falls through to the plain-text branch.
                If Val(jj(1)) = 1 Then
                    Return "1"
                ElseIf Val(jj(1)) = 2 Then
                    Return "SERVER RETURNS" + "~~~" + jj(0)
                Else
                    Return jj(0)
                End If

            Else
                Return jj(0)
            End If

        Catch ex As Exception
            Return jj(0)
        End Try

    End Function

    ''' <summary>
    ''' Finds the service address: first from the "servername" column of the first row of
    ''' settings.xml, otherwise from the config table.
    ''' </summary>
    Public Function MakeLink() As String
        Dim servername As String = ""
        Try
            Dim settingsFile As String = Application.StartupPath + "\settings.xml"
            Dim dsset As New DataSet
            If File.Exists(settingsFile) Then
                dsset.ReadXml(settingsFile)
                If dsset.Tables.Count > 0 AndAlso dsset.Tables(0).Columns.Count > 0 Then
                    ' When the file has a table with columns but no rows this throws, and the
                    ' catch returns an empty string instead of querying the database.
                    Dim drowset As DataRow = dsset.Tables(0).Rows(0)
                    servername = drowset.Item("servername")
                Else
                    servername = getSingleValue("select serverpath from config")
                End If

            Else
                servername = getSingleValue("select serverpath from config")
            End If

            Return servername

        Catch ex As Exception
            Return servername
        End Try


    End Function
    Public Function getServerPath(ByVal xmlSettings As String) As String
        Dim servername As String = ""
        Dim serverp() As String
        Dim ij As Int16
        Try

            serverp = xmlSettings.Split("/")
            servername = ""
            For ij = 0 To serverp.Length - 1
                If ij <= 2 Then
                    servername = servername + serverp(ij) + "/"
                Else
                    Return servername
                End If

            Next

            Return servername
        Catch ex As Exception
            Return servername
        End Try
    End Function
    ''' <summary>
    ''' Builds the service client from the configured address, falling back to a fixed default
    ''' address when none is set; any failure during setup returns Nothing, so callers must test the
    ''' result.
    ''' </summary>
    Public Function MakeSoapLink() As xsmsblast.mitatiasmsBlast
        Try

            Dim servername As String = MakeLink()
            Dim domain As String = getServerPath(servername)
            domain = Replace(domain, "http://", "")
            domain = Replace(domain, "/", "")
            Dim cli As New xsmsblast.mitatiasmsBlast
            cli.Url = servername
            If String.IsNullOrEmpty(servername) Then
                cli.Url = "http://smsgateway.example/smsblast/smsBlast.asmx"
            End If
            ' The timeout is in milliseconds, so 3600000 lets a single call run for up to an hour.
            cli.Timeout = 3600000
            cli.Discover()
            Return cli
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Creates the base folder plus seven subfolders named by WeekdayName(1) to WeekdayName(7), so
    ''' the names follow the current culture's day names.
    ''' </summary>
    Public Function CreateAppFolder(ByVal FolderName As String) As Boolean
        Try
            CreateFolderNow(FolderName)

            For ij As Integer = 1 To 7
                CreateFolderNow(Trim(FolderName) & Trim("\") & Trim(WeekdayName(ij)))
            Next
            Return True
        Catch ex As Exception

            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns the chosen path, or an empty string when the dialog is cancelled, which callers use
    ''' as the "no file" signal.
    ''' </summary>
    Public Function SaveAnyFile(Optional ByVal filter As String = ".*|*.*", Optional ByVal DefaultFileName As String = "") As String
        Dim farg As New SaveFileDialog
        farg.FileName = DefaultFileName
        farg.Filter = filter
        Dim res As DialogResult = farg.ShowDialog
        If res = Windows.Forms.DialogResult.Cancel Then Return ""
        Return farg.FileName
    End Function

    ''' <summary>
    ''' Copies the grid into a DataTable, then writes headers and rows cell by cell into a new Excel
    ''' workbook that is left open and visible for the user. The progress maximum is twice the row
    ''' count: copying fills the first half and writing to Excel the second, so 50 rows run the
    ''' counter to 50 and then to 100.
    ''' </summary>
    Public Sub ExportToExcel(ByVal grdView As DataGridView, Optional ByVal SaveFormat As Boolean = False)

        ' This exports our datagrid to Excel

        ' Setting our progress bar
        Dim pforFmtFarm As New SendSMSProcess
        Try
            Dim rn As Long = 0

            ' Variables used for Excel object references
            Dim xlApp As Excel.ApplicationClass
            Dim xlWorkBook As Excel.Workbook
            Dim xlWorkSheet As Excel.Worksheet

            ' Cleared at the start so that a cancel request left over from an earlier run does not
            ' stop this one at once.
            CancelBlastAuto = False

            Dim dtData As DataTable

            ' Grabbing the data from our datagrid and assigning it to datatable.
            Dim dsExcelPrep As New DataSet
            Dim drDataRow As DataRow

            Dim intColumns As Integer = 0

            Dim i As Integer
            Dim j As Integer

            ' Showing our progress bar
            pforFmtFarm.Text = "Exporting..."
            pforFmtFarm.Show()

            ' Leaving here still reaches the Finally block, so the progress form already shown is
            ' disposed.
            If grdView.Columns.Count = 0 Or grdView.Rows.Count = 0 Then Exit Sub

            If MessageBox.Show("Are you sure you want to export the entire grid to Excel", "Choose Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub


            dsExcelPrep.Tables.Add()
            ' building columns in our dastaset based on datagrid info
            For i = 0 To grdView.ColumnCount - 1
                ' Columns are named from header text, so two columns with the same header make Add
                ' throw, and the catch below reports the error.
                dsExcelPrep.Tables(0).Columns.Add(grdView.Columns(i).HeaderText)
            Next

            rn = 0
            For i = 0 To grdView.RowCount - 1
                rn = rn + 1
                GenTool.Docountering(pforFmtFarm.Bar1, pforFmtFarm.lblCounter, grdView.RowCount * 2, rn, "")
                drDataRow = dsExcelPrep.Tables(0).NewRow
                For j = 0 To grdView.Columns.Count - 1
                    drDataRow(j) = grdView.Rows(i).Cells(j).Value
                Next
                dsExcelPrep.Tables(0).Rows.Add(drDataRow)
                ' The flag is checked after each row, and the user must confirm; answering No
                ' clears it and the copy carries on.
                If CancelBlastAuto = True Then
                    If MessageBox.Show("Are you sure you want to stop the process", "Choose either Yes or No", MessageBoxButtons.YesNo) = MsgBoxResult.No Then
                        CancelBlastAuto = False
                    Else
                        pforFmtFarm.Dispose()
                        Return
                    End If
                End If
            Next

            ' creating object for the Excel Application
            xlApp = New Excel.ApplicationClass


            Dim dtCol As DataColumn
            Dim dr As DataRow

            Dim rw As Integer = 0
            Dim cl As Integer = 0


            ' Setting our Workbook
            xlWorkBook = xlApp.Workbooks.Add

            ' Setting Wroksheet
            xlWorkSheet = xlWorkBook.ActiveSheet
            dtData = dsExcelPrep.Tables(0)


            intColumns = 0
            rw = 0
            For Each dtCol In dtData.Columns

                ' Performing our header increases
                intColumns = intColumns + 1

                ' Inserting our columns in the first part of the worksheet

                xlApp.Cells(1, intColumns) = dtCol.ColumnName
                ' Excel's Cells is 1-based, so the headers fill row 1 and data rows start at row
                ' 2.
                Application.DoEvents()

            Next

            If SaveFormat = False Then
                For Each dr In dtData.Rows
                    rw = rw + 1
                    cl = 0

                    For Each dtCol In dtData.Columns

                        ' insert our cells in a loop below positions with our column names
                        cl = cl + 1
                        ' Every cell is a separate COM call, and DoEvents after each one keeps the
                        ' progress form and its cancel control responsive.
                        xlApp.Cells(rw + 1, cl) = dr(dtCol.ColumnName)
                        Application.DoEvents()

                    Next
                    If CancelBlastAuto = True Then
                        If MessageBox.Show("Are you sure you want to stop the process", "Choose either Yes or No", MessageBoxButtons.YesNo) = MsgBoxResult.No Then
                            CancelBlastAuto = False
                        Else
                            ' On a confirmed cancel the unsaved workbook is closed without saving
                            ' and the Excel process is shut down before returning.
                            xlWorkBook.Close(False)
                            xlApp.Quit()
                            pforFmtFarm.Dispose()
                            Return
                        End If
                    End If

                    rn = rn + 1
                    GenTool.Docountering(pforFmtFarm.Bar1, pforFmtFarm.lblCounter, grdView.RowCount * 2, rn, "")
                Next
            End If

            Application.DoEvents()

            xlWorkSheet.Columns.AutoFit()
            If SaveFormat = True Then


                ' The offered file types are .xls and .xlsx; an empty name means the dialog was
                ' cancelled, and Excel is then closed.
                Dim fname As String = SaveExcelFile(".xls|*.xls|.xlsx|*.xlsx", "")
                If fname = "" Then xlWorkBook.Close(False) : xlApp.Quit() : Return


                Dim bGoodFile As Boolean = False

                Try
                    ' A trial open-and-close for writing; any failure is swallowed, and the code
                    ' goes on to delete and save regardless.
                    Dim fs As FileStream = File.OpenWrite(fname) ' Exclusive write to any users
                    fs.Close()

                Catch ex As Exception
                    bGoodFile = False
                    ' Could not open file, is it in use by another use or still open in MS

                End Try
                ' An existing file is deleted first, so SaveAs writes to a path that is no longer
                ' there.
                If System.IO.File.Exists(fname) = True Then
                    System.IO.File.Delete(fname)
                End If
                xlWorkBook.SaveAs(fname, Reflection.Missing.Value, _
                  Reflection.Missing.Value, Reflection.Missing.Value, _
                  Reflection.Missing.Value, Reflection.Missing.Value, _
                  Excel.XlSaveAsAccessMode.xlNoChange, _
                  Reflection.Missing.Value, Reflection.Missing.Value, _
                  Reflection.Missing.Value, Reflection.Missing.Value, _
                  Reflection.Missing.Value)
                ' The saved file is opened again in the same Excel instance, which the next lines
                ' make visible.
                xlApp.Workbooks.Open(fname)

            End If

            xlApp.Visible = True
            xlApp.DisplayAlerts = True


        Catch ex As Exception
            MessageBox.Show("Error occured please try again", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            pforFmtFarm.Dispose()
        End Try


    End Sub
    ''' <summary>
    ''' Reads rowRange rows by colRange columns from worksheet SheetNo and fills the grid. When
    ''' NoHearder is True, sheet row 1 becomes the column headers and sheet row k+1 fills grid row
    ''' k-1; otherwise every sheet row fills the grid row with the same index. In CSV mode every
    ''' grid column is read from the sheet's first column, split on commas.
    ''' </summary>
    Public Sub ImportExcel2DataGrid(ByVal grd As DataGridView, ByVal Filepath As String, ByVal SheetNo As Int16, _
    ByVal rowRange As Integer, ByVal colRange As Int16, ByVal NoHearder As Boolean, ByVal IsCSV As Boolean)

        Dim pforFmtFarm As New SendSMSProcess
        pforFmtFarm.Text = "Importing please wait..."
        Try
            Dim xlApp As New Excel.ApplicationClass
            Dim xlWorkbook As Excel.Workbook = Nothing
            Dim xlWorkSheet As Excel.Worksheet


            CLVar.StopProcess = False
            Application.DoEvents()

            ' A missing file shuts down the Excel instance just started and leaves; Finally still
            ' disposes the progress form.
            If Not System.IO.File.Exists(Filepath) = True Then xlApp.Quit() : Exit Sub

            xlWorkbook = xlApp.Workbooks.Open(Filepath)

            ' Worksheets is indexed from 1 by Excel, so SheetNo 1 is the first sheet.
            xlWorkSheet = xlWorkbook.Worksheets(SheetNo)
            pforFmtFarm.Show()

            Dim xRowcount As Integer
            Dim xColCount As Integer
            For xRowcount = 0 To rowRange - 1

                If NoHearder = True Then
                    ' In header mode the first sheet row creates no grid row, so the grid holds
                    ' one fewer row than is read.
                    If Not xRowcount = 0 Then grd.RowCount = xRowcount + 1
                Else
                    grd.RowCount = xRowcount + 1
                End If

                GenTool.Docountering(pforFmtFarm.Bar1, pforFmtFarm.lblCounter, rowRange - 1, xRowcount, "")
                Dim stArr() As String = Nothing
                For xColCount = 0 To colRange - 1

                    If xRowcount = 0 Then
                        ' Columns are created only while the first sheet row is read; later rows
                        ' rely on that column count.
                        grd.ColumnCount = xColCount + 1

                    End If
                    Application.DoEvents()
                    If pforFmtFarm.CancelStartedProcess = True Then
                        If MessageBox.Show("Are you sure you want to stop the process", "Choose either yes or no", _
                       MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.No Then
                            pforFmtFarm.CancelStartedProcess = False
                        Else

                            ' A confirmed cancel jumps past both loops to the cleanup, which still
                            ' closes the workbook and quits Excel.
                            GoTo SendReport
                        End If
                    End If

                    Dim guIprocessOne As String = ""

                    Dim colIndexer As Int16 = xColCount
                    If IsCSV = True Then
                        ' In CSV mode each whole line sits in the first cell, so column 1 is
                        ' always read and split.
                        colIndexer = 0
                    End If
                    If Not xlWorkSheet.Cells(xRowcount + 1, colIndexer + 1).value Is Nothing Then
                        Try
                            ' A value that cannot be turned into a string is skipped, leaving an
                            ' empty string.
                            guIprocessOne = xlWorkSheet.Cells(xRowcount + 1, colIndexer + 1).value
                        Catch ex As Exception

                        End Try
                    End If
                    ' For a cell holding "a","b" the pieces are "a" and "b" in quotes, which the
                    ' Replace calls below strip to a and b.
                    If IsCSV = True Then stArr = guIprocessOne.Split(",")

                    If NoHearder = True Then
                        If IsCSV = True Then
                            If xRowcount = 0 Then
                                ' Lines with fewer comma pieces than the grid has columns leave
                                ' the remaining cells untouched.
                                If stArr.Length > xColCount Then grd.Columns(xColCount).HeaderText = Replace(stArr(xColCount), """", "")
                            Else
                                If stArr.Length > xColCount Then grd.Rows(xRowcount - 1).Cells(xColCount).Value = Replace(stArr(xColCount), """", "")
                            End If
                        Else
                            If xRowcount = 0 Then
                                grd.Columns(xColCount).HeaderText = guIprocessOne
                            Else
                                grd.Rows(xRowcount - 1).Cells(xColCount).Value = guIprocessOne
                            End If
                        End If


                    Else
                        If IsCSV = True Then
                            If stArr.Length > xColCount Then grd.Rows(xRowcount).Cells(xColCount).Value = Replace(stArr(xColCount), """", "")
                        Else
                            grd.Rows(xRowcount).Cells(xColCount).Value = guIprocessOne
                        End If
                    End If
                    Application.DoEvents()

                Next
20:         Next
SendReport:
            ' The workbook is closed and Excel quit here on both a normal finish and a cancel;
            ' after an exception the catch only shows a message.
            xlWorkbook.Close()
40:         xlApp.Quit()
            xlApp = Nothing
            xlWorkSheet = Nothing
            xlWorkbook = Nothing

        Catch ex As Exception
            MessageBox.Show("Error occured please try again", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            pforFmtFarm.Dispose()
        End Try


    End Sub

End Class
