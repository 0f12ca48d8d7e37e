' Moves spreadsheet data into the Windows Forms UI by driving Excel through COM automation, and
' adds small file and folder picker helpers. ImportExcel2DataGrid opens a workbook, walks its rows
' and columns and copies cell text into a DataGridView. It calls Application.DoEvents as it goes,
' so UI events can raise the shared CLVar.StopProcess flag mid-import. The OpenWorkBook overloads
' let the user pick a workbook through getExcelFile, then return its path along with its sheet
' names in three shapes. Each Excel-using method starts its own Excel instance and quits it before
' returning on the normal path.
Imports System.IO
Partial Public Class NorvinixFunctions

    ''' <summary>
    ''' SheetNo is the 1-based worksheet index passed to Worksheets. NoHearder True makes sheet row
    ''' 1 the column headers and shifts data up one grid row. IsCSV True expects each whole line in
    ''' column A and splits it on commas.
    ''' </summary>
    Public Sub ImportExcel2DataGrid(ByVal grd As DataGridView, ByVal Filepath As String, ByVal SheetNo As Short, ByVal NoHearder As Boolean, ByVal IsCSV As Boolean)
        Try
            Dim MyApp As New Excel.ApplicationClass
            Dim MyWb As Excel.Workbook = Nothing
            Dim MyWs As Excel.Worksheet
            Dim x, y As Integer


            ' Cleared before the import so a stop request left from an earlier run doesn't abort
            ' at the first cell.
            CLVar.StopProcess = False
            Application.DoEvents()
            ' Excel was already started above, so it is quit here before leaving. A missing file
            ' shows no message and leaves the grid untouched.
            If File.Exists(Filepath) = False Then MyApp.Quit() : Exit Sub
            MyWb = MyApp.Workbooks.Open(Filepath)
            MyWs = MyWb.Worksheets(SheetNo)
            ' Rows.Count is the sheet's full row capacity, not its used range. In practice the
            ' loop ends at the first blank row through the check below.
            For x = 0 To MyWs.Rows.Count - 1
                ' Grid rows grow by one per sheet row. In header mode sheet row x lands in grid
                ' row x-1, and row 0 adds none.
                If NoHearder = True Then
                    If x <> 0 Then
                        grd.RowCount = x + 1
                    End If
                Else
                    grd.RowCount = x + 1
                End If
                Dim StrRowFirstCell As String = ""
                Try
                    Dim cell12, cell13, cell14, cell15, cell16, cell17, cell18 As String
                    cell12 = ""
                    cell13 = ""
                    cell14 = ""
                    cell15 = ""
                    cell16 = ""
                    cell17 = ""
                    cell18 = ""
                    ' Only columns A..H decide whether a row is blank. Data beyond column H in a
                    ' row whose A..H are empty still ends the import.
                    If Not MyWs.Cells(x + 1, 1).value Is Nothing Then StrRowFirstCell = MyWs.Cells(x + 1, 1).value
                    If Not MyWs.Cells(x + 1, 2).value Is Nothing Then cell12 = MyWs.Cells(x + 1, 2).value
                    If Not MyWs.Cells(x + 1, 3).value Is Nothing Then cell13 = MyWs.Cells(x + 1, 3).value
                    If Not MyWs.Cells(x + 1, 4).value Is Nothing Then cell14 = MyWs.Cells(x + 1, 4).value
                    If Not MyWs.Cells(x + 1, 5).value Is Nothing Then cell15 = MyWs.Cells(x + 1, 5).value
                    If Not MyWs.Cells(x + 1, 6).value Is Nothing Then cell16 = MyWs.Cells(x + 1, 6).value
                    If Not MyWs.Cells(x + 1, 7).value Is Nothing Then cell17 = MyWs.Cells(x + 1, 7).value
                    If Not MyWs.Cells(x + 1, 8).value Is Nothing Then cell18 = MyWs.Cells(x + 1, 8).value
                    Application.DoEvents()

                    ' Example in header mode: data sits in sheet rows 2..4 (x=1..3) and x=4 is
                    ' blank. RowCount is first raised to 5, then cut to 3, matching grid rows
                    ' 0..2. Without a header, data at x=0..2 and a blank row at x=3 give RowCount
                    ' 3.
                    If StrRowFirstCell = "" And cell12 = "" And cell13 = "" And cell14 = "" And cell15 = "" And cell16 = "" And cell17 = "" And cell18 = "" Then
                        If NoHearder = True Then
                            If x <> 0 Then grd.RowCount = x - 1
                        Else
                            grd.RowCount = x
                        End If
                        ' Label 40 closes the workbook and quits Excel, so this jump is the normal
                        ' end of the import.
                        GoTo 40
                    End If

                Catch ex As Exception
                End Try
                ' Xrow is the last column index to visit. In sheet mode it is the sheet's column
                ' capacity, cut short in practice by the ten-cell blank check.
                Dim Xrow As Short = MyWs.Columns.Count - 1
                Dim rowcolumn() As String = Nothing
                If IsCSV Then
                    ' The line is split on every comma. For example, a cell holding a,"b",c gives
                    ' three fields, written later as a, b and c once the quotes are removed; Xrow
                    ' becomes 2.
                    rowcolumn = StrRowFirstCell.Split(",")
                    Xrow = rowcolumn.Length - 1
                End If
                For y = 0 To Xrow
                    ' Column count comes from the first sheet row. Later rows with more cells
                    ' add columns before writing.
                    If x = 0 Then
                        grd.ColumnCount = y + 1
                    End If
                    Dim Strcell, StrColumn1, StrColumn2, StrColumn3, StrColumn4, StrColumn5, StrColumn6, StrColumn7, StrColumn8, StrColumn9 As String
                    Strcell = ""
                    StrColumn1 = ""
                    StrColumn2 = ""
                    StrColumn3 = ""
                    StrColumn4 = ""
                    StrColumn5 = ""
                    StrColumn6 = ""
                    StrColumn7 = ""
                    StrColumn8 = ""
                    StrColumn9 = ""

                    Try
                        Dim NewY As Short = y
                        ' In CSV mode the read window always starts at column A. The blank test
                        ' therefore checks A..J, and with column A filled it never ends the row
                        ' early.
                        If IsCSV Then
                            NewY = 0
                        End If


                        ' Ten consecutive cells from the current column are read. Strcell is the
                        ' cell for column y; the other nine only feed the blank test.
                        If Not MyWs.Cells(x + 1, NewY + 1).value Is Nothing Then Strcell = MyWs.Cells(x + 1, NewY + 1).value
                        If Not MyWs.Cells(x + 1, NewY + 2).value Is Nothing Then StrColumn1 = MyWs.Cells(x + 1, NewY + 2).value
                        If Not MyWs.Cells(x + 1, NewY + 3).value Is Nothing Then StrColumn2 = MyWs.Cells(x + 1, NewY + 3).value
                        If Not MyWs.Cells(x + 1, NewY + 4).value Is Nothing Then StrColumn3 = MyWs.Cells(x + 1, NewY + 4).value
                        If Not MyWs.Cells(x + 1, NewY + 5).value Is Nothing Then StrColumn4 = MyWs.Cells(x + 1, NewY + 5).value
                        If Not MyWs.Cells(x + 1, NewY + 6).value Is Nothing Then StrColumn5 = MyWs.Cells(x + 1, NewY + 6).value
                        If Not MyWs.Cells(x + 1, NewY + 7).value Is Nothing Then StrColumn6 = MyWs.Cells(x + 1, NewY + 7).value
                        If Not MyWs.Cells(x + 1, NewY + 8).value Is Nothing Then StrColumn7 = MyWs.Cells(x + 1, NewY + 8).value
                        If Not MyWs.Cells(x + 1, NewY + 9).value Is Nothing Then StrColumn8 = MyWs.Cells(x + 1, NewY + 9).value
                        If Not MyWs.Cells(x + 1, NewY + 10).value Is Nothing Then StrColumn9 = MyWs.Cells(x + 1, NewY + 10).value

                    Catch ex As Exception

                    End Try
                    Application.DoEvents()

                    ' StopProcess is set elsewhere while DoEvents lets UI events run. Answering No
                    ' clears it and resumes; Yes jumps to the cleanup at label 40, and rows
                    ' already copied stay in the grid.
                    If CLVar.StopProcess = True Then
                        Dim result = MessageBox.Show("Are you sure you want to stop the process", "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                        If result = Windows.Forms.DialogResult.No Then
                            CLVar.StopProcess = False
                        Else
                            GoTo 40
                        End If
                    End If
                    ' A row ends once ten cells in a row, starting at column y, are empty. For
                    ' example, with values in A..C, at y=3 columns D..M are blank, so the loop
                    ' moves to the next sheet row. Shorter gaps are copied as empty grid cells.
                    If Strcell = "" And StrColumn1 = "" And StrColumn2 = "" And StrColumn3 = "" And StrColumn4 = "" And StrColumn5 = "" And StrColumn6 = "" And StrColumn7 = "" And StrColumn8 = "" And StrColumn9 = "" Then
                        GoTo 20
                    End If
                    If y >= grd.ColumnCount Then grd.ColumnCount = y + 1


                    ' In header mode sheet row 1 supplies HeaderText and later rows go to grid row
                    ' x-1. Otherwise each sheet row maps to the same grid row index.
                    If NoHearder = True Then
                        If IsCSV Then
                            If x = 0 Then
                                grd.Columns(y).HeaderText = Replace(rowcolumn(y), """", "")
                            Else
                                grd.Rows(x - 1).Cells(y).Value = Replace(rowcolumn(y), """", "")
                            End If

                        Else
                            If x = 0 Then
                                grd.Columns(y).HeaderText = Strcell
                            Else
                                grd.Rows(x - 1).Cells(y).Value = Strcell
                            End If
                        End If
                    Else
                        If IsCSV Then
                            grd.Rows(x).Cells(y).Value = Replace(rowcolumn(y), """", "")
                        Else
                            grd.Rows(x).Cells(y).Value = Strcell
                        End If
                    End If

                    Application.DoEvents()

                Next
20:
            Next
40:
            ' Reached both at the first blank row and on a confirmed stop. The references are
            ' released afterwards.
            MyWb.Close()
            MyApp.Quit()
            MyApp = Nothing
            MyWs = Nothing
            MyWb = Nothing

        Catch ex As Exception
            ' Any failure, including a bad SheetNo, ends the import with a generic message. Rows
            ' already filled stay in the grid.
            MessageBox.Show("Error Occured Please Try Again", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Lets the user pick a workbook and appends each sheet name, in workbook order, to the
    ''' caller's list without clearing it. Returns the full path, "" if the dialog gave no file, or
    ''' Nothing after an error.
    ''' </summary>
    Public Function OpenWorkBook(ByRef SheetName As ArrayList) As String
        Try

            ' False makes getExcelFile return the full path rather than just the file name, which
            ' File.Exists and Workbooks.Open need.
            Dim ExcelFile As String = getExcelFile("Excel Files|*.xls;*.xlsx", False)
            Dim SheetsNames As String = ""
            Dim MyApp As New Excel.ApplicationClass
            Dim MyWb As Excel.Workbook = Nothing
            Dim MyWs As Excel.Worksheet

            ' A cancelled dialog yields "", which fails this test, so Excel is simply quit and
            ' nothing is added.
            If File.Exists(ExcelFile) Then
                MyWb = MyApp.Workbooks.Open(ExcelFile)
                For Each MyWs In MyWb.Sheets
                    SheetName.Add(MyWs.Name)
                Next
            End If
            If MyWb IsNot Nothing Then MyWb.Close()
            MyApp.Quit()
            MyApp = Nothing
            MyWs = Nothing
            MyWb = Nothing
            Return ExcelFile
        Catch ex As Exception
            MessageBox.Show("Error Occured Please Try Again", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Same flow as the ArrayList overload, except the combo box items are cleared first and then
    ''' refilled with the sheet names.
    ''' </summary>
    Public Function OpenWorkBook(ByRef comboBox As System.Windows.Forms.ComboBox) As String
        Try

            Dim ExcelFile As String = getExcelFile("Excel Files|*.xls;*.xlsx", False)
            Dim SheetsNames As String = ""
            Dim MyApp As New Excel.ApplicationClass
            Dim MyWb As Excel.Workbook = Nothing
            Dim MyWs As Excel.Worksheet

            comboBox.Items.Clear()

            If File.Exists(ExcelFile) Then
                MyWb = MyApp.Workbooks.Open(ExcelFile)
                If comboBox IsNot Nothing Then
                    For Each MyWs In MyWb.Sheets
                        comboBox.Items.Add(MyWs.Name)
                    Next
                End If
            End If
            If MyWb IsNot Nothing Then MyWb.Close()
            MyApp.Quit()
            MyApp = Nothing
            MyWs = Nothing
            MyWb = Nothing
            Return ExcelFile
        Catch ex As Exception
            MessageBox.Show("Error Occured Please Try Again", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Same flow, but the names come back through SheetName as one comma-joined string with a
    ''' trailing comma, e.g. "Sheet1,Sheet2,". After a cancelled dialog SheetName is set to "".
    ''' </summary>
    Public Function OpenWorkBook(Optional ByRef SheetName As String = "") As String
        Try

            Dim ExcelFile As String = getExcelFile("Excel Files|*.xls;*.xlsx", False)
            Dim SheetsNames As String = ""
            Dim MyApp As New Excel.ApplicationClass
            Dim MyWb As Excel.Workbook = Nothing
            Dim MyWs As Excel.Worksheet

            If File.Exists(ExcelFile) Then
                MyWb = MyApp.Workbooks.Open(ExcelFile)
                For Each MyWs In MyWb.Sheets
                    SheetsNames &= MyWs.Name & ","
                Next
            End If
            SheetName = SheetsNames
            If MyWb IsNot Nothing Then MyWb.Close()
            MyApp.Quit()
            MyApp = Nothing
            MyWs = Nothing
            MyWb = Nothing
            Return ExcelFile
        Catch ex As Exception
            MessageBox.Show("Error Occured Please Try Again", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' ShowDialog's result is not checked. A cancelled dialog leaves FileName "" and FileNames
    ''' empty, so the method returns "". With SelectMoreFiles the chosen files are joined by
    ''' semicolons, e.g. "a.txt;b.txt", as names only or full paths depending on
    ''' DoYouWantOnlyFileName.
    ''' </summary>
    Public Function getAnyFile(Optional ByVal filter As String = "*.*|*.*", Optional ByVal DoYouWantOnlyFileName As Boolean = False, Optional ByVal SelectMoreFiles As Boolean = False) As String
        Dim od As New OpenFileDialog
        od.Multiselect = SelectMoreFiles
        od.Filter = filter
        Dim str As String = ""
        od.ShowDialog()
        If SelectMoreFiles Then
            str = ""
            For i As Integer = 0 To od.FileNames.Length - 1
                If DoYouWantOnlyFileName Then
                    str &= IIf(i > 0, ";", "") & Path.GetFileName(od.FileNames(i))
                Else
                    str &= IIf(i > 0, ";", "") & od.FileNames(i)
                End If
            Next
        Else
            If od.FileName <> "" Then
                str = od.FileName
                If DoYouWantOnlyFileName Then
                    str = Path.GetFileName(str)
                End If
            End If

        End If
        Return str
    End Function

    ''' <summary>
    ''' FileNameOrPath True returns only the text after the last backslash, e.g. "C:\data\list.xlsx"
    ''' gives "list.xlsx". False returns the full path. The result is "" when the dialog yields no
    ''' file.
    ''' </summary>
    Public Function getExcelFile(Optional ByVal filter As String = "Excel Files|*.xls;*.xlsx", Optional ByVal FileNameOrPath As Boolean = True) As String
        Dim od As New OpenFileDialog
        od.Filter = filter
        Dim str As String = ""
        od.ShowDialog()
        If od.FileName <> "" Then
            str = od.FileName
            If FileNameOrPath Then
                str = str.Substring(str.LastIndexOf("\") + 1)
            End If
        End If
        Return str
    End Function

    ''' <summary>
    ''' Works like getExcelFile, but with a filter for Access database files.
    ''' </summary>
    Public Function getAccessFile(Optional ByVal filter As String = "Microsoft Access|*.mdb;*.mdbx", Optional ByVal FileNameOrPath As Boolean = True) As String
        Dim od As New OpenFileDialog
        od.Filter = filter
        Dim str As String = ""
        od.ShowDialog()
        If od.FileName <> "" Then
            str = od.FileName
            If FileNameOrPath Then
                str = str.Substring(str.LastIndexOf("\") + 1)
            End If
        End If
        Return str
    End Function

    ''' <summary>
    ''' The dialog result is not checked. The caller gets whatever FileName holds after the dialog
    ''' closes, starting from InitialName.
    ''' </summary>
    Public Function SaveExcelFile(Optional ByVal filter As String = ".xls|*.xls|.xlsx|*.xlsx", Optional ByVal InitialName As String = "") As String
        Dim sav As New SaveFileDialog
        sav.FileName = InitialName
        sav.Filter = filter
        sav.ShowDialog()
        Return sav.FileName ' Save File Locations
    End Function

    ''' <summary>
    ''' Splits at the last backslash or forward slash. True returns the name after it; False returns
    ''' the folder part including that separator, e.g. "C:\data\list.xls" gives "list.xls" or
    ''' "C:\data\". With no separator LastIndexOfAny returns -1, so True returns the whole string
    ''' and False returns "".
    ''' </summary>
    Public Function GetFileName(ByVal Path As String, Optional ByVal FileNameOrPath As Boolean = True) As String
        If FileNameOrPath Then
            Return Path.Substring(Path.LastIndexOfAny("\/".ToCharArray) + 1)
        Else
            Return Path.Substring(0, Path.LastIndexOfAny("\/".ToCharArray) + 1)
        End If

    End Function

    ''' <summary>
    ''' Returns the chosen folder on OK. On any other result ExistingFolder is returned unchanged as
    ''' the fallback; it is not used as the dialog's starting folder.
    ''' </summary>
    Public Function GetFolderPath(Optional ByVal ExistingFolder As String = "") As String
        Dim fbd As New FolderBrowserDialog
        If fbd.ShowDialog = Windows.Forms.DialogResult.OK Then
            Return fbd.SelectedPath
        Else
            Return ExistingFolder
        End If
    End Function

    ''' <summary>
    ''' One shared Random, so calls draw successive values from a single sequence instead of each
    ''' building a fresh time-seeded generator.
    ''' </summary>
    Private Shared ReadOnly m_UniqueCodeRandom As New Random

    Public Function GenerateUniqueCode() As String
        Dim id As String = ""
        Dim r As Random = m_UniqueCodeRandom
        Dim m_Time As DateTime = Now
        Dim Rand_Num As Long = r.Next
        ' The & joins two numbers as text. The first is the random value plus the current tick
        ' count, held as a Long. The second is the sum of the millisecond, second, minute, day,
        ' month and year fields. For example, a first value of 105 and a field total of 2100 give
        ' "1052100".
        id = ((Rand_Num + m_Time.Ticks) & (m_Time.Millisecond + m_Time.Second + m_Time.Minute + m_Time.Day + m_Time.Month + m_Time.Year)).ToString()
        Return id
    End Function

End Class
