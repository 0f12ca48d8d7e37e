' Fills Windows Forms controls from query results: grids, form fields tagged with column names,
' and combo boxes or list boxes. Each method reads its data through DataSetData, which runs the
' query held in the shared _CommandText, so a caller must set _CommandText before calling. The
' combo fillers clear _CommandText after a successful load. FillTaggedBoxWSQL chains the others:
' it fills a hidden grid with FillGrid and then copies its first row into tagged controls with
' FillTaggedBox. Errors are stored in LastErrorMessage instead of being thrown, so callers must
' check that field to detect a failure.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Data
Imports Microsoft.VisualBasic.PowerPacks
Imports Microsoft
Imports System.Windows

Imports System.Web
Imports System.Windows.Forms

Imports System.IO.Directory
Imports System.IO.Path
Imports System.IO.Stream
Imports System.IO.StreamReader
Imports System.IO.StreamWriter
Imports System.IO.DirectoryInfo
Imports System.IO.FileInfo
Imports System.IO.FileSystemInfo

Imports System.Management
Imports System.ServiceProcess
Imports System.Runtime.InteropServices


Partial Public Class NorvinixFunctions

#Region "Forms Filling"


    ''' <summary>
    ''' Loads the first table of DataSetData into grd cell by cell, showing and hiding the optional
    ''' wait control around the work. A result with no rows and IncludeHeader set returns early with
    ''' headers and one blank row. Otherwise the grid is sized to the result, and the window title
    ''' can report progress.
    ''' </summary>
    Public Sub FillGrid(ByRef grd As DataGridView, ByRef PleaseWaitCtl As Control, Optional ByVal IncludeHeader As Boolean = True)
        ' PleaseWaitCtl is converted to PleaseWait, so a non-null control of any other type raises
        ' an exception before the Try block and is not caught here.
        Dim PleaseWait As PleaseWait = PleaseWaitCtl
        If PleaseWait IsNot Nothing Then PleaseWait.Start = True
        Try
            Dim txt() As String
            Dim txtStr As String = ""
            If Not _frm Is Nothing Then
                ' Only the text before the first colon is kept, so a count suffix from an earlier
                ' fill is dropped: "Customers:-  5 Record(s) Found" becomes "Customers".
                txt = Split(_frm.Text, ":")
                txtStr = txt(0)
            End If
            Dim recordnum As Long = 0
            Dim ds As System.Data.DataSet
            Dim sname As String
            ds = DataSetData()
            ' Returns early with headers and one blank row when the query returned nothing. With
            ' IncludeHeader False this branch is skipped, and the main path below leaves one empty
            ' row instead.
            If ds.Tables(0).Rows.Count < 1 And IncludeHeader Then
                grd.ColumnCount = ds.Tables(0).Columns.Count
                grd.RowCount = 1
                For c As Integer = 0 To ds.Tables(0).Columns.Count - 1
                    sname = ds.Tables(0).Columns(c).Caption
                    If _CharacterCasing = CharacterCasingOption.LowerCase Then
                        sname = sname.ToLower
                    ElseIf _CharacterCasing = CharacterCasingOption.UpperCase Then
                        sname = sname.ToUpper
                    End If
                    grd.Columns(c).HeaderText = sname
                    ' Each column's Tag holds its .NET TypeCode as a Short, for example 18 for
                    ' String and 16 for DateTime. FillGridBool reads this value back to pick a
                    ' formatting rule.
                    grd.Columns(c).Tag = CShort(Type.GetTypeCode(ds.Tables(0).Columns(c).DataType))
                    grd.Rows(0).Cells(c).Value = ""
                Next
                If PleaseWait IsNot Nothing Then PleaseWait.Start = False

                ds.Dispose()
                Exit Sub
            End If
            ' The cancel flag is reset before filling, so a cancel request left over from an
            ' earlier fill does not stop this one.
            _CancelProcess = False
            grd.RowCount = 1
            grd.ColumnCount = ds.Tables(0).Columns.Count

            If IncludeHeader Then
                For c As Integer = 0 To ds.Tables(0).Columns.Count - 1
                    sname = ds.Tables(0).Columns(c).Caption
                    If _CharacterCasing = CharacterCasingOption.LowerCase Then
                        sname = sname.ToLower
                    ElseIf _CharacterCasing = CharacterCasingOption.UpperCase Then
                        sname = sname.ToUpper
                    End If
                    grd.Columns(c).HeaderText = sname
                    grd.Columns(c).Tag = CShort(Type.GetTypeCode(ds.Tables(0).Columns(c).DataType))
                Next
            End If

            ' A result with no rows still leaves one row, so the grid never has a row count of
            ' zero here.
            grd.RowCount = IIf(ds.Tables(0).Rows.Count = 0, 1, ds.Tables(0).Rows.Count)
            For r As Integer = 0 To ds.Tables(0).Rows.Count - 1
                ' DoEvents lets pending window messages run, so an event handled during the fill
                ' can set _CancelProcess before the check below.
                Application.DoEvents()
                If _CancelProcess Then
                    If MsgBox("Are you sure you want to cancel grid population", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Choose one") = MsgBoxResult.Yes Then
                        _CancelProcess = True
                        If Not PleaseWait Is Nothing Then PleaseWait.Start = False
                        Exit Sub
                    Else
                        _CancelProcess = False
                    End If
                End If
                '
                For c As Integer = 0 To ds.Tables(0).Columns.Count - 1

                    ' Values that IsDate recognises are written to the cell as they are, unless
                    ' the column Tag is above 150. All other values are converted to text, and a
                    ' database null becomes "".
                    If IsDate((ds.Tables(0).Rows(r)(c))) Then
                        If IsDate(ds.Tables(0).Rows(r)(c)) Then
                            If Val(grd.Columns(c).Tag) > 150 Then
                                grd.Rows(r).Cells(c).Value = (Format(ds.Tables(0).Rows(r)(c), "MM/dd/yyyy"))
                            Else
                                grd.Rows(r).Cells(c).Value = ds.Tables(0).Rows(r)(c)
                            End If
                        End If
                    Else
                        grd.Rows(r).Cells(c).Value = IIf(ds.Tables(0).Rows(r).IsNull(c), "", ds.Tables(0).Rows(r)(c).ToString)
                    End If
                    Application.DoEvents()
                    If _CancelProcess Then
                        If MsgBox("Are you sure you want to cancel grid population", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Choose one") = MsgBoxResult.Yes Then
                            _CancelProcess = True
                            ' Cancelling in the middle of a row keeps rows 0 to r and drops the
                            ' rest, so the current row may be only partly filled.
                            grd.RowCount = r + 1
                            If Not PleaseWait Is Nothing Then PleaseWait.Start = False
                            Exit Sub
                        Else
                            _CancelProcess = False
                        End If
                    End If

                Next
                ' When SerialNoRow is set, column 0 is overwritten with a 1-based row number: row
                ' index 4 shows 5.
                If SerialNoRow Then
                    grd.Rows(r).Cells(0).Value = r + 1
                End If
                If Not _frm Is Nothing And _ShowGridFillStatus Then
                    _frm.Text = txtStr & ":-  " & (1 + r.ToString) & " Record(s) Found so far"
                    recordnum = r + 1
                End If
            Next

            If Not _frm Is Nothing And _ShowGridFillStatus Then
                _frm.Text = txtStr & ":-  " & recordnum.ToString & " Record(s) Found"
            End If
            ds.Dispose()

            If PleaseWait IsNot Nothing Then PleaseWait.Start = False
        Catch ex As Exception
            ' Failures are recorded rather than thrown. The message box appears only when
            ' _DisplayGridError is set, and the grid keeps whatever was written before the error.
            LastErrorMessage = ex.Message
            If _DisplayGridError Then

                MessageBox.Show("Error ocured and the grid cannot be populated, please try again", "Error", MessageBoxButtons.OK)
            End If
        Finally
            ' The Finally block hides the wait indicator on every exit path, including the early
            ' returns and cancellations above.
            If PleaseWait IsNot Nothing Then PleaseWait.Start = False
        End Try
    End Sub


    ''' <summary>
    ''' Works like FillGrid, but every cell is built as text first. Short integer columns holding 1
    ''' show "Yes", and other integers in those columns show "No". When the result has no rows and
    ''' IncludeHeader is False, the grid has zero rows unless it allows user-added rows.
    ''' </summary>
    Public Sub FillGridBool(ByRef grd As DataGridView, ByRef PleaseWaitCtl As Control, Optional ByVal IncludeHeader As Boolean = True)


        Dim PleaseWait As PleaseWait = PleaseWaitCtl

        If Not PleaseWait Is Nothing Then PleaseWait.Start = True
        Try

            Dim txt() As String
            Dim txtStr As String = ""
            If Not _frm Is Nothing Then
                txt = Split(_frm.Text, ":")
                txtStr = txt(0)
            End If
            Dim recordnum As Long = 0
            Dim ds As System.Data.DataSet
            Dim sname As String
            ds = DataSetData()
            ' Same empty-result path as in FillGrid, but it also yields to the message loop after
            ' each header cell.
            If ds.Tables(0).Rows.Count < 1 And IncludeHeader Then

                grd.ColumnCount = ds.Tables(0).Columns.Count
                grd.RowCount = 1
                For c As Integer = 0 To ds.Tables(0).Columns.Count - 1
                    sname = ds.Tables(0).Columns(c).Caption
                    If _CharacterCasing = CharacterCasingOption.LowerCase Then
                        sname = sname.ToLower
                    ElseIf _CharacterCasing = CharacterCasingOption.UpperCase Then
                        sname = sname.ToUpper
                    End If
                    grd.Columns(c).HeaderText = sname
                    grd.Columns(c).Tag = CShort(Type.GetTypeCode(ds.Tables(0).Columns(c).DataType))
                    grd.Rows(0).Cells(c).Value = ""
                    Application.DoEvents()
                Next

                If PleaseWait IsNot Nothing Then PleaseWait.Start = False


                ds.Dispose()
                Exit Sub
            End If
            _CancelProcess = False
            grd.RowCount = 1
            grd.ColumnCount = ds.Tables(0).Columns.Count

            If IncludeHeader Then
                For c As Integer = 0 To ds.Tables(0).Columns.Count - 1
                    sname = ds.Tables(0).Columns(c).Caption
                    If _CharacterCasing = CharacterCasingOption.LowerCase Then
                        sname = sname.ToLower
                    ElseIf _CharacterCasing = CharacterCasingOption.UpperCase Then
                        sname = sname.ToUpper
                    End If
                    grd.Columns(c).HeaderText = sname
                    grd.Columns(c).Tag = CShort(Type.GetTypeCode(ds.Tables(0).Columns(c).DataType))
                Next
            End If

            ' A grid that allows user-added rows keeps its one new-record row when the result has none.
            grd.RowCount = IIf(ds.Tables(0).Rows.Count = 0 And grd.AllowUserToAddRows, 1, ds.Tables(0).Rows.Count)
            For r As Integer = 0 To ds.Tables(0).Rows.Count - 1
                Application.DoEvents()
                If _CancelProcess Then
                    If MsgBox("Are you sure you want to cancel grid population", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Choose one") = MsgBoxResult.Yes Then
                        _CancelProcess = True
                        If Not PleaseWait Is Nothing Then PleaseWait.Start = False
                        Exit Sub
                    Else
                        _CancelProcess = False
                    End If
                End If
                For c As Integer = 0 To ds.Tables(0).Columns.Count - 1

                    ' A database null becomes "", and every other value starts as its ToString
                    ' text.
                    Dim InputText As String = CStr(IIf(ds.Tables(0).Rows(r).IsNull(c), "", ds.Tables(0).Rows(r)(c).ToString))

                    Dim value As Integer = 0
                    ' A Tag of 7 is TypeCode.Int16. Only those columns get the Yes/No mapping.
                    If Val(grd.Columns(c).Tag) = 7 Then


                        ' "1" becomes "Yes", and "0" or "5" becomes "No". Text that is not an
                        ' integer, such as "", is left unchanged.
                        If Integer.TryParse(InputText, value) Then InputText = IIf(value = 1, "Yes", "No")


                    End If
                    ' A value that IsDate recognises replaces InputText, overriding the Yes/No
                    ' mapping for that cell.
                    If IsDate((ds.Tables(0).Rows(r)(c))) Then
                        If Val(grd.Columns(c).Tag) > 150 Then
                            InputText = (Format(ds.Tables(0).Rows(r)(c), "MM/dd/yyyy"))
                        Else
                            InputText = ds.Tables(0).Rows(r)(c)
                        End If
                    End If
                    grd.Rows(r).Cells(c).Value = InputText


                    Application.DoEvents()
                    If _CancelProcess Then
                        If MsgBox("Are you sure you want to cancel grid population", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Choose one") = MsgBoxResult.Yes Then
                            _CancelProcess = True
                            ' As in FillGrid, cancelling mid-row keeps only rows 0 to r.
                            grd.RowCount = r + 1

                            If Not PleaseWait Is Nothing Then PleaseWait.Start = False
                            Exit Sub
                        Else
                            _CancelProcess = False
                        End If
                    End If
                Next
                If SerialNoRow Then
                    grd.Rows(r).Cells(0).Value = r + 1
                End If
                If Not _frm Is Nothing And _ShowGridFillStatus Then
                    _frm.Text = txtStr & ":-  " & (1 + r.ToString) & " Record(s) Found so far"
                    recordnum = r + 1
                End If
            Next

            If Not _frm Is Nothing And _ShowGridFillStatus Then
                _frm.Text = txtStr & ":-  " & recordnum.ToString & " Record(s) Found"
            End If
            ds.Dispose()
            If Not PleaseWait Is Nothing Then PleaseWait.Start = False

        Catch ex As Exception
            LastErrorMessage = ex.Message
            If _DisplayGridError Then

                MessageBox.Show("Error ocured and the grid cannot be populated, please try again", "Error", MessageBoxButtons.OK)
            End If
        End Try
        ' The wait indicator is hidden after the Try block, so it is also hidden after a caught
        ' error.
        If Not PleaseWait Is Nothing Then PleaseWait.Start = False
    End Sub

    ''' <summary>
    ''' Runs SQL into a throwaway grid and pushes its first row into the tagged controls under
    ''' _frmAsc. If the query returns no rows, FillGrid leaves one blank row, so date pickers get
    ''' the current time, check boxes and radio buttons are cleared, and text controls are emptied.
    ''' </summary>
    Public Sub FillTaggedBoxWSQL(ByVal _frmAsc As Control, ByVal SQL As String, Optional ByVal UseHeaderName As Boolean = False)


        Try

            Dim grd As New DataGridView

            ' FillGrid reads its query from the shared _CommandText, so the SQL must be set before
            ' the call. This method does not clear it afterwards.
            _CommandText = SQL
            FillGrid(grd, Nothing, True)


            FillTaggedBox(_frmAsc, grd, 0, UseHeaderName)

        Catch ex As Exception
            LastErrorMessage = ex.Message
        End Try

    End Sub

    ''' <summary>
    ''' Copies one grid row into every control under _frm, including nested ones, whose Tag names a
    ''' column. The comparison ignores case and surrounding spaces. The _frm parameter hides the
    ''' class field of the same name inside this method. Any exception ends the whole walk and is
    ''' stored in LastErrorMessage.
    ''' </summary>
    Public Sub FillTaggedBox(ByVal _frm As Control, ByRef grdView As DataGridView, ByVal rowIndex As Long, Optional ByVal UseHeaderName As Boolean = False)


        Try


            If _frm Is Nothing Then Exit Sub
            If grdView Is Nothing Then Exit Sub

            Dim ctl As New Control

            For Each ctl In _frm.Controls
                ' A Tag of zero or one characters is never matched against a column.
                If Len(ctl.Tag) > 1 Then
                    For c As Integer = 0 To grdView.Columns.Count - 1
                        Dim headr As String = ""
                        ' When UseHeaderName is False the Tag is compared with the column
                        ' HeaderText, and when it is True it is compared with the column Name.
                        If Not UseHeaderName Then
                            headr = UCase(Trim(grdView.Columns(c).HeaderText))
                        Else
                            headr = UCase(Trim(grdView.Columns(c).Name))
                        End If
                        If headr = UCase(Trim(ctl.Tag)) Then

                            If TypeOf ctl Is DateTimePicker Then
                                Dim dtp As DateTimePicker = ctl
                                If dtp.Format = DateTimePickerFormat.Time Then

                                    ' An empty cell sets a time-only picker to the current local
                                    ' time and any other picker to the current date.
                                    dtp.Text = IIf(Convert.ToString(grdView.Rows(rowIndex).Cells(c).Value) = "", Date.Now.ToLocalTime, grdView.Rows(rowIndex).Cells(c).Value)
                                Else

                                    dtp.Value = IIf(Convert.ToString(grdView.Rows(rowIndex).Cells(c).Value) = "", Date.Now, grdView.Rows(rowIndex).Cells(c).Value)
                                End If


                            ElseIf TypeOf ctl Is RadioButton Then

                                Dim rd As RadioButton = ctl

                                ' The literal texts "Yes" and "No" decide the state. Any other
                                ' value is checked when Val gives a non-zero number, so "2" is
                                ' checked and "0" or "" is not.
                                If Trim(grdView.Rows(rowIndex).Cells(c).Value) = "No" Or Trim(grdView.Rows(rowIndex).Cells(c).Value) = "Yes" Then
                                    rd.Checked = IIf(Trim(grdView.Rows(rowIndex).Cells(c).Value) = "No", False, True)
                                Else
                                    rd.Checked = IIf(Val(grdView.Rows(rowIndex).Cells(c).Value) = 0, False, True)
                                End If


                            ElseIf TypeOf ctl Is CheckBox Then
                                Dim rd As CheckBox = ctl


                                If Trim(grdView.Rows(rowIndex).Cells(c).Value) = "No" Or Trim(grdView.Rows(rowIndex).Cells(c).Value) = "Yes" Then
                                    rd.Checked = IIf(Trim(grdView.Rows(rowIndex).Cells(c).Value) = "No", False, True)
                                Else
                                    rd.Checked = IIf(Val(grdView.Rows(rowIndex).Cells(c).Value) = 0, False, True)
                                End If


                            ElseIf FindObjectProp(ctl, "NorvinixDateTimeUniqueName", FindTypeOption.TextOption) Then
                                ' This branch applies to controls that pass the FindObjectProp
                                ' check on the named text property. They receive the date as
                                ' "yyyy-MM-dd", or the fixed zero-date text when the cell does not
                                ' hold a date.
                                If IsDate((grdView.Rows(rowIndex).Cells(c).Value)) Then
                                    Dim AsDate As Date = CDate(grdView.Rows(rowIndex).Cells(c).Value)
                                    ctl.Text = Format$(AsDate, "yyyy-MM-dd")
                                Else
                                    ctl.Text = "0000-00-00"
                                End If
                            Else
                                ' All other tagged controls receive the trimmed cell value as
                                ' text.
                                ctl.Text = Trim(grdView.Rows(rowIndex).Cells(c).Value)
                            End If
                        End If
                    Next
                End If
                If ctl.HasChildren Then
                    ' Nested controls are searched too, with the same UseHeaderName setting.
                    FillTaggedBox(ctl, grdView, rowIndex, UseHeaderName)
                End If
            Next
        Catch ex As Exception
            LastErrorMessage = ex.Message
        End Try
    End Sub


    ''' <summary>
    ''' Lists the distinct values of the column named in cbo.Tag from tblname, with whereClause
    ''' appended as written. For example, Tag "City" and tblname "Customers" build "Select distinct
    ''' City from Customers ". It does nothing when there is no connection string or when Tag or
    ''' tblname is empty.
    ''' </summary>
    Public Sub FillComboDistinct(ByVal cbo As ComboBox, ByVal tblname As String, Optional ByVal whereClause As String = "")


        Try
            If _ConnectionString = "" Then Exit Sub

            If cbo.Tag = "" Or tblname = "" Then Exit Sub
            _CommandText = "Select distinct " & cbo.Tag & " from " & tblname & " " & whereClause
            Dim ds As System.Data.DataSet = DataSetData()
            cbo.Items.Clear()

            ' Only the first column of the result is used, and each value is added as text.
            For r As Long = 0 To ds.Tables(0).Rows.Count - 1
                Application.DoEvents()
                cbo.Items.Add(ds.Tables(0).Rows(r)(0).ToString)
            Next
            ' _CommandText is cleared only after a successful load. If an exception occurs, it
            ' keeps the query built above.
            _CommandText = ""
        Catch ex As Exception

            LastErrorMessage = ex.Message

        End Try
    End Sub
    ''' <summary>
    ''' Fills cbo from column 0 of the query already in _CommandText. It returns without changing
    ''' anything when the connection string or the query is empty.
    ''' </summary>
    Public Sub FillCombo(ByVal cbo As ComboBox)

        If _ConnectionString = "" Then Exit Sub

        If _CommandText = "" Then Exit Sub

        Try

            Dim ds As System.Data.DataSet = DataSetData()
            cbo.Items.Clear()

            For r As Long = 0 To ds.Tables(0).Rows.Count - 1
                Application.DoEvents()
                cbo.Items.Add(ds.Tables(0).Rows(r)(0).ToString)
            Next
            ' The query is used only once. Clearing it makes a later call without a new query
            ' return early.
            _CommandText = ""
        Catch ex As Exception
            LastErrorMessage = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Loads a two-column query into a pair of controls: column 0 goes to combo1 and column 1 goes
    ''' to combo2. Both must be combo boxes or both list boxes.
    ''' </summary>
    Public Sub FillCombos(ByVal combo1 As Control, ByVal combo2 As Control)

        If _ConnectionString = "" Then Exit Sub


        If _CommandText = "" Then Exit Sub

        Try

            Dim ds As System.Data.DataSet = DataSetData()
            ' The type is checked on combo1 only. combo2 is converted to the same type, and a
            ' mismatch raises an exception that is stored in LastErrorMessage.
            If TypeOf combo1 Is ComboBox Then
                Dim CB1 As ComboBox = combo1
                Dim CB2 As ComboBox = combo2

                CB1.Items.Clear()
                CB2.Items.Clear()

                For r As Long = 0 To ds.Tables(0).Rows.Count - 1
                    Application.DoEvents()
                    ' When the result has a single column, only combo1 is filled and combo2 stays
                    ' empty after being cleared.
                    If ds.Tables(0).Columns.Count <= 1 Then
                        CB1.Items.Add(ds.Tables(0).Rows(r)(0).ToString)
                    Else
                        CB1.Items.Add(ds.Tables(0).Rows(r)(0).ToString)
                        CB2.Items.Add(ds.Tables(0).Rows(r)(1).ToString)
                    End If
                Next
            ElseIf TypeOf combo1 Is ListBox Then
                Dim CB1 As ListBox = combo1
                Dim CB2 As ListBox = combo2

                CB1.Items.Clear()
                CB2.Items.Clear()

                For r As Long = 0 To ds.Tables(0).Rows.Count - 1
                    Application.DoEvents()
                    If ds.Tables(0).Columns.Count <= 1 Then
                        CB1.Items.Add(ds.Tables(0).Rows(r)(0).ToString)
                    Else
                        CB1.Items.Add(ds.Tables(0).Rows(r)(0).ToString)
                        CB2.Items.Add(ds.Tables(0).Rows(r)(1).ToString)
                    End If
                Next
            End If

            ' _CommandText is also cleared when combo1 is neither a combo box nor a list box, in
            ' which case neither control is changed.
            _CommandText = ""
        Catch ex As Exception
            LastErrorMessage = ex.Message
        End Try
    End Sub
#End Region


End Class
