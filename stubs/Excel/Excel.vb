' Stands in for Microsoft Excel driven through its interop types (Microsoft.Office.Interop.Excel).
' Excel is a host program that is not here: workbooks are real .xlsx/.xls files read and written
' with NPOI. Making the application Visible, which would show the user the unsaved workbooks,
' saves each workbook that has no file yet as BookN.xlsx (first free N) in the user's Documents
' folder (SpecialFolder.MyDocuments; under Mono that is $HOME unless XDG sets a Documents folder).

Public Enum XlSaveAsAccessMode
    xlNoChange = 1
End Enum

Public Class ApplicationClass
    Public ReadOnly Property Workbooks As New Workbooks
    Public Property DisplayAlerts As Boolean = True
    Private _visible As Boolean

    Public Property Visible As Boolean
        Get
            Return _visible
        End Get
        Set(value As Boolean)
            _visible = value
            If Not value Then Return
            Dim docs = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
            For Each wb In Workbooks.List.Where(Function(b) b.FullName = "")
                Dim n = 1
                While File.Exists(Path.Combine(docs, "Book" & n & ".xlsx"))
                    n += 1
                End While
                wb.Save(Path.Combine(docs, "Book" & n & ".xlsx"))
            Next
        End Set
    End Property

    ' Closes the workbooks still open, unsaved, as quitting a hidden Excel does.
    Public Sub Quit()
        For Each wb In Workbooks.List.ToList()
            wb.Close()
        Next
    End Sub

    ' The cells of the active sheet of the active (last added or opened) workbook.
    Public ReadOnly Property Cells As Range
        Get
            Return Workbooks.List.Last().ActiveSheet.Cells
        End Get
    End Property
End Class

Public Class Workbooks
    Friend ReadOnly List As New List(Of Workbook)

    Public Function Add() As Workbook
        Dim book As New NPOI.XSSF.UserModel.XSSFWorkbook()
        book.CreateSheet("Sheet1")
        List.Add(New Workbook(Me, book, ""))
        Return List.Last()
    End Function

    Public Function Open(Filename As String) As Workbook
        Using fs = File.OpenRead(Filename)
            List.Add(New Workbook(Me, WorkbookFactory.Create(fs), Path.GetFullPath(Filename)))
        End Using
        Return List.Last()
    End Function
End Class

Public Class Workbook
    Private ReadOnly Owner As Workbooks
    Friend ReadOnly Book As IWorkbook
    Friend FullName As String
    Friend DateStyle As ICellStyle

    Friend Sub New(owner As Workbooks, book As IWorkbook, fullName As String)
        Me.Owner = owner : Me.Book = book : Me.FullName = fullName
    End Sub

    Public ReadOnly Property ActiveSheet As Worksheet
        Get
            Return New Worksheet(Me, Book.GetSheetAt(Book.ActiveSheetIndex))
        End Get
    End Property

    ' Index is 1-based, as in Excel.
    Public ReadOnly Property Worksheets(Index As Integer) As Worksheet
        Get
            Return New Worksheet(Me, Book.GetSheetAt(Index - 1))
        End Get
    End Property

    Public ReadOnly Property Sheets As List(Of Worksheet)
        Get
            Return Enumerable.Range(1, Book.NumberOfSheets).Select(Function(i) Worksheets(i)).ToList()
        End Get
    End Property

    ' Like Excel with FileFormat left out, the workbook keeps its own format whatever the name.
    Public Sub SaveAs(Filename As Object, FileFormat As Object, Password As Object, WriteResPassword As Object,
                      ReadOnlyRecommended As Object, CreateBackup As Object, AccessMode As XlSaveAsAccessMode,
                      ConflictResolution As Object, AddToMru As Object, TextCodepage As Object,
                      TextVisualLayout As Object, Local As Object)
        Save(Path.GetFullPath(Filename))
    End Sub

    Friend Sub Save(fileName As String)
        Using fs = File.Create(fileName)
            Book.Write(fs)
        End Using
        FullName = fileName
    End Sub

    ' Closes without saving; SaveChanges False is what the callers pass.
    Public Sub Close(Optional SaveChanges As Object = Nothing)
        Owner.List.Remove(Me)
        Book.Close()
    End Sub
End Class

Public Class Worksheet
    Friend ReadOnly Book As Workbook, Sheet As ISheet

    Friend Sub New(book As Workbook, sheet As ISheet)
        Me.Book = book : Me.Sheet = sheet
    End Sub

    Public ReadOnly Property Name As String
        Get
            Return Sheet.SheetName
        End Get
    End Property

    Public ReadOnly Property Cells As Range
        Get
            Return New Range(Me, 0, 0, 0)
        End Get
    End Property

    ' Every row / column the sheet can hold (1048576 / 16384 for .xlsx, 65536 / 256 for .xls).
    Public ReadOnly Property Rows As Range
        Get
            Return New Range(Me, 0, 0, Book.Book.SpreadsheetVersion.MaxRows)
        End Get
    End Property

    Public ReadOnly Property Columns As Range
        Get
            Return New Range(Me, 0, 0, Book.Book.SpreadsheetVersion.MaxColumns)
        End Get
    End Property
End Class

' A sheet's Cells, Rows or Columns (Row = 0) or one cell (Row, Col 1-based).
Public Class Range
    Private ReadOnly Ws As Worksheet, Row, Col As Integer
    Public ReadOnly Property Count As Integer

    Friend Sub New(ws As Worksheet, row As Integer, col As Integer, count As Integer)
        Me.Ws = ws : Me.Row = row : Me.Col = col : Me.Count = count
    End Sub

    ' Cells(r, c) gives the cell; Cells(r, c) = x sets its value.
    Default Public Property Item(RowIndex As Integer, ColumnIndex As Integer) As Object
        Get
            Return New Range(Ws, RowIndex, ColumnIndex, 1)
        End Get
        Set(value As Object)
            CType(Item(RowIndex, ColumnIndex), Range).Value = value
        End Set
    End Property

    ' Nothing for an empty (or error) cell; otherwise a String, Double, Boolean or Date, as Excel gives it.
    Public Property Value As Object
        Get
            Dim c = Ws.Sheet.GetRow(Row - 1)?.GetCell(Col - 1)
            If c Is Nothing Then Return Nothing
            Dim t = If(c.CellType = CellType.Formula, c.CachedFormulaResultType, c.CellType)
            Select Case t
                Case CellType.String : Return c.StringCellValue
                Case CellType.Boolean : Return c.BooleanCellValue
                Case CellType.Numeric : Return If(DateUtil.IsCellDateFormatted(c), CObj(c.DateCellValue), c.NumericCellValue)
            End Select
            Return Nothing
        End Get
        Set(value As Object)
            Dim r = If(Ws.Sheet.GetRow(Row - 1), Ws.Sheet.CreateRow(Row - 1))
            Dim c = If(r.GetCell(Col - 1), r.CreateCell(Col - 1))
            If value Is Nothing OrElse IsDBNull(value) Then
                c.SetBlank()
            ElseIf TypeOf value Is Boolean Then
                c.SetCellValue(CBool(value))
            ElseIf TypeOf value Is Date Then
                If Ws.Book.DateStyle Is Nothing Then
                    Ws.Book.DateStyle = Ws.Book.Book.CreateCellStyle()
                    Ws.Book.DateStyle.DataFormat = Ws.Book.Book.CreateDataFormat().GetFormat("yyyy-mm-dd hh:mm:ss")
                End If
                c.SetCellValue(CDate(value))
                c.CellStyle = Ws.Book.DateStyle
            ElseIf IsNumeric(value) AndAlso Not TypeOf value Is String Then
                c.SetCellValue(CDbl(value))
            Else
                c.SetCellValue(CStr(value))
            End If
        End Set
    End Property

    ' Columns.AutoFit: widens every used column to its contents.
    Public Sub AutoFit()
        Dim last = 0
        For r = Ws.Sheet.FirstRowNum To Ws.Sheet.LastRowNum
            last = Math.Max(last, If(Ws.Sheet.GetRow(r)?.LastCellNum, 0))
        Next
        For c = 0 To last - 1
            Ws.Sheet.AutoSizeColumn(c)
        Next
    End Sub
End Class
