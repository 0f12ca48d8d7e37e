Imports System.Drawing.Printing
''' <summary>
''' DataGridView that fills itself from CommandText through GenTool, picks the double-clicked row
''' for update (where clause, tagged inputs of frm, Control2Change caption) and prints itself from
''' its context menu, where the field choice, summary row and header colour are set as well.
''' </summary>
Public Class NorvinixGridView
    Inherits DataGridView
    Enum OrientationDefault
        DefaultPortrait
        DefaultLandscape
    End Enum

    Private Wait As New PleaseWait
    Private ToolTip As New ToolTip
    Private WithEvents Doc As New PrintDocument
    Private WithEvents mnu As New ContextMenuStrip
    Private mnuSummary As ToolStripItem
    Private _HoverControl As Control
    Private _CustomToolTip As String = ""
    Private PrintRow, PageNo As Integer

    Public Property CommandText As String = ""
    Public Property AutoNumberFirstRows As Boolean = True
    Public Property FillWithHeader As Boolean = True
    Public Property ShowGridFillStatus As Boolean
    Public Property DisplayGridError As Boolean
    Public Property CharacterCasing As CLVar.CharacterCasingOption = CLVar.CharacterCasingOption.NormalCasing
    Public Property frm As Control
    Public Property SelectedRow As Integer
    Public Property SelectedColumn As Integer
    Public Property SQLBase7Where As String = ""
    Public Property DoubleClick2Act As Boolean = True
    Public Property FillControl As Boolean
    Public Property Control2Change As Control
    Public Property Control2Disbable1 As Control
    Public Property Control2Disbable2 As Control
    Public Property UniqueCol4WhereCluaseA As Short = 1
    Public Property UniqueCol4WhereCluaseB As Short = -12
    Public Property IsUniqueCol4WhereCluaseANumber As Boolean = True
    Public Property IsUniqueCol4WhereCluaseANumberB As Boolean
    Public Property Column2Hide As String = ""
    Public Property Column2HideOption As Boolean
    Public Property HoverMessage As String = ""
    Public Property HoverMessageLeave As String = ""
    Public Property AdminPower As Boolean
    Public Property UserIDPgSp As Object
    ' Printing and the summary report
    Public Property Caption As String = ""
    Public Property UseMyCaption As Boolean
    Public Property CaptionColor As Color = Color.Black
    Public Property CaptionFont As Font
    Public Property HeaderFont As Font
    Public Property GridCellFont As Font
    Public Property FillGridColorHeader As Color = Color.LightGray
    Public Property GridHeaderPen As Color = Color.Black
    Public Property BodyGridPens As Color = Color.Black
    Public Property UseDataGridColorInreport As Boolean
    Public Property PrintDate As Boolean
    Public Property RecieptFormat As Boolean
    Public Property ColumnNOsToOmitWhilePrinting As String = ""
    Public Property SetSummaryReportAllowed As Boolean
    Public Property DefaultOrientation As OrientationDefault
    Public Property LocationOfPageNo As Short = 36

    Sub New()
        MyBase.New()
        Wait.Size = New Size(250, 24)
        Wait.Start = False
        Me.Controls.Add(Wait)
        mnu.Items.Add("Print Preview", Nothing, Sub() PrintGrid())
        mnu.Items.Add("Select Fields", Nothing, Sub() ShowFormat(New SelectFieldFormat))
        mnuSummary = mnu.Items.Add("Summary", Nothing, Sub() ShowFormat(New SetSummary))
        mnu.Items.Add("Report Header Colour", Nothing, Sub() PickHeaderColour())
        Me.ContextMenuStrip = mnu
    End Sub

#Region "Fill"
    Public Property CancelProcess() As Boolean
        Get
            Return CLVar.GenTool.CancelProcess
        End Get
        Set(ByVal value As Boolean)
            CLVar.GenTool.CancelProcess = value
        End Set
    End Property
    Public Property Start() As Boolean
        Get
            Return Wait.Start
        End Get
        Set(ByVal value As Boolean)
            Wait.Start = value
        End Set
    End Property
    Public Property ShowEngine() As Boolean
        Get
            Return Wait.ShowEngine
        End Get
        Set(ByVal value As Boolean)
            Wait.ShowEngine = value
        End Set
    End Property
    Public Property LabelName() As String
        Get
            Return Wait.LabelName
        End Get
        Set(ByVal value As String)
            Wait.LabelName = value
        End Set
    End Property
    Public Property LabelBackColor() As Color
        Get
            Return Wait.LabelBackColor
        End Get
        Set(ByVal value As Color)
            Wait.LabelBackColor = value
        End Set
    End Property
    Public Property LabelForeColor() As Color
        Get
            Return Wait.LabelForeColor
        End Get
        Set(ByVal value As Color)
            Wait.LabelForeColor = value
        End Set
    End Property
    Public Property Labelfont() As Font
        Get
            Return Wait.Labelfont
        End Get
        Set(ByVal value As Font)
            Wait.Labelfont = value
        End Set
    End Property

    ''' <summary>Runs CommandText into the grid the way the reload button does.</summary>
    Public Sub FillGrid()
        CLVar.GenTool.CommandText = _CommandText
        CLVar.GenTool.SerialNoRow = _AutoNumberFirstRows
        CLVar.GenTool.ShowGridFillStatus = _ShowGridFillStatus
        CLVar.GenTool.frm = _frm
        CLVar._CharacterCasing = _CharacterCasing
        CLVar._DisplayGridError = _DisplayGridError
        ' Mono keeps no value written into the new-record row, and putting that row back after a
        ' fill empties the grid, so a grid filled from CommandText has no new-record row.
        AllowUserToAddRows = False
        If CLVar._FillGridType = CLVar.FillGridTypeOption.Normal Then
            CLVar.GenTool.FillGrid(Me, Wait, _FillWithHeader)
        ElseIf CLVar._FillGridType = CLVar.FillGridTypeOption.Extended Then
            CLVar.GenTool.FillGridBool(Me, Wait, _FillWithHeader)
        Else
            CLVar.GenTool.FillGridBind(Me, Wait, _FillWithHeader)
        End If
    End Sub
    Public Sub Refresh_SQL()
        FillGrid()
    End Sub

    Protected Overrides Sub OnResize(ByVal e As EventArgs)
        Wait.Location = New Point(Math.Max(0, (Width - Wait.Width) \ 2), Math.Max(0, (Height - Wait.Height) \ 2))
        MyBase.OnResize(e)
    End Sub
    Protected Overrides Sub OnColumnAdded(ByVal e As DataGridViewColumnEventArgs)
        ' Mono gives rows already present no cell for a new column (GenTool.FillGrid sets RowCount
        ' before ColumnCount), so such rows are dropped; the fill sets its RowCount afterwards.
        If RowCount > 0 AndAlso Rows(0).Cells.Count < ColumnCount Then Rows.Clear()
        If _Column2HideOption AndAlso Array.IndexOf(Split(_Column2Hide.Replace(" ", ""), ","), e.Column.Index.ToString) >= 0 Then e.Column.Visible = False
        MyBase.OnColumnAdded(e)
    End Sub
#End Region

#Region "Row pick"
    Protected Overrides Sub OnCellMouseDown(ByVal e As DataGridViewCellMouseEventArgs)
        If e.RowIndex >= 0 Then _SelectedRow = e.RowIndex
        If e.ColumnIndex >= 0 Then _SelectedColumn = e.ColumnIndex
        MyBase.OnCellMouseDown(e)
    End Sub

    ''' <summary>
    ''' The clicked row becomes the record to update: its unique columns give the where clause the
    ''' buttons read (SQLBase7Where, CLVar.FillGrdWhereSQL), FillControl copies it into the tagged
    ''' inputs and Control2Change shows its update caption.
    ''' </summary>
    Protected Overrides Sub OnMouseDoubleClick(ByVal e As MouseEventArgs)
        If _DoubleClick2Act AndAlso HitTest(e.X, e.Y).RowIndex >= 0 Then
            Try
                SQLBase7Where = " where " & WherePart(_UniqueCol4WhereCluaseA, _IsUniqueCol4WhereCluaseANumber)
                If _UniqueCol4WhereCluaseB >= 0 And _UniqueCol4WhereCluaseB < ColumnCount Then SQLBase7Where &= " AND " & WherePart(_UniqueCol4WhereCluaseB, _IsUniqueCol4WhereCluaseANumberB)
                CLVar.FillGrdWhereSQL = SQLBase7Where
                If _FillControl Then CLVar.GenTool.FillTaggedBox(IIf(_frm Is Nothing, FindForm(), _frm), Me, _SelectedRow)
                CLVar.dbHandleState = False
                If TypeOf _Control2Change Is NorvinixButton Then _Control2Change.Text = CType(_Control2Change, NorvinixButton).UpdateCaption
                If TypeOf _Control2Disbable1 Is TextBox Then CType(_Control2Disbable1, TextBox).ReadOnly = True
                If TypeOf _Control2Disbable2 Is TextBox Then CType(_Control2Disbable2, TextBox).ReadOnly = True
            Catch ex As Exception
                CLVar.GrabError(ex.Message, Me.Name)
            End Try
        End If
        MyBase.OnMouseDoubleClick(e)
    End Sub
    Private Function WherePart(ByVal col As Integer, ByVal IsNumber As Boolean) As String
        Dim v As String = "" & Rows(_SelectedRow).Cells(col).Value
        Return Columns(col).HeaderText & "=" & IIf(IsNumber, Val(v), "'" & v.Replace("'", "''") & "'")
    End Function

    Public Property HoverControl() As Control
        Get
            Return _HoverControl
        End Get
        Set(ByVal value As Control)
            _HoverControl = value
            If Not value Is Nothing Then _HoverMessageLeave = value.Text
        End Set
    End Property
    Public Property CustomToolTip() As String
        Get
            Return _CustomToolTip
        End Get
        Set(ByVal value As String)
            _CustomToolTip = value
            ToolTip.SetToolTip(Me, value)
        End Set
    End Property
    Protected Overrides Sub OnMouseHover(ByVal e As EventArgs)
        If Not _HoverControl Is Nothing And _HoverMessage <> "" Then _HoverControl.Text = _HoverMessage
        MyBase.OnMouseHover(e)
    End Sub
    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        If Not _HoverControl Is Nothing And _HoverMessageLeave <> "" Then _HoverControl.Text = _HoverMessageLeave
        MyBase.OnMouseLeave(e)
    End Sub
#End Region

#Region "Printing and summary"
    Private Sub mnu_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles mnu.Opening
        mnuSummary.Visible = _SetSummaryReportAllowed
    End Sub
    Private Sub ShowFormat(ByVal f As Object)
        f.grdFormat = Me
        f.ShowDialog()
    End Sub
    Private Sub PickHeaderColour()
        Dim sel As New RGBColorSelector
        sel.ResultingBackColor = _FillGridColorHeader
        sel.R = _FillGridColorHeader.R : sel.G = _FillGridColorHeader.G : sel.B = _FillGridColorHeader.B
        Using f As New Form
            f.Text = "Report Header Colour"
            f.ClientSize = sel.Size
            f.FormBorderStyle = FormBorderStyle.FixedToolWindow
            f.StartPosition = FormStartPosition.CenterParent
            f.Controls.Add(sel)
            f.ShowDialog()
        End Using
        _FillGridColorHeader = sel.ResultingBackColor
    End Sub

    Public Sub PrintGrid()
        If Not (_AdminPower Or CLVar.ReportRight) Then
            MessageBox.Show("You don't have report priviledge", "Access Denied", MessageBoxButtons.OK)
            Exit Sub
        End If
        Doc.DefaultPageSettings.Landscape = (_DefaultOrientation = OrientationDefault.DefaultLandscape)
        If _RecieptFormat Then
            ' A receipt is one strip of roll paper, 3 inches wide and as long as the rows need.
            Doc.DefaultPageSettings.PaperSize = New PaperSize("Receipt", 300, 300 + RowCount * 25)
            Doc.DefaultPageSettings.Margins = New Margins(10, 10, 10, 10)
        End If
        Using dlg As New PrintPreviewDialog
            dlg.Document = Doc
            dlg.ShowDialog()
        End Using
    End Sub
    Private Sub Doc_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles Doc.BeginPrint
        PrintRow = 0
        PageNo = 0
    End Sub
    Private Sub Doc_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles Doc.PrintPage
        Dim g As Graphics = e.Graphics, m As Rectangle = e.MarginBounds, y As Single = m.Top
        Dim cFont As Font = IIf(_GridCellFont Is Nothing, Font, _GridCellFont)
        Dim hFont As Font = IIf(_HeaderFont Is Nothing, New Font(cFont, FontStyle.Bold), _HeaderFont)
        Dim cols As New List(Of DataGridViewColumn), total As Single = 0
        For Each c As DataGridViewColumn In Columns
            If c.Visible AndAlso Array.IndexOf(Split(_ColumnNOsToOmitWhilePrinting.Replace(" ", ""), ","), c.Index.ToString) < 0 Then cols.Add(c) : total += c.Width
        Next
        PageNo += 1
        If PageNo = 1 Then
            Dim title As String = _Caption
            If Not _UseMyCaption And FindForm() IsNot Nothing Then title = FindForm().Text
            Dim tFont As Font = IIf(_CaptionFont Is Nothing, New Font(cFont.FontFamily, 12, FontStyle.Bold), _CaptionFont)
            Using b As New SolidBrush(_CaptionColor)
                g.DrawString(title, tFont, b, m.Left, y)
            End Using
            y += tFont.GetHeight(g) + 4
            If _PrintDate Then g.DrawString(Now.ToString, cFont, Brushes.Black, m.Left, y) : y += cFont.GetHeight(g) + 4
        End If
        Dim hFill As Color = IIf(_UseDataGridColorInreport, ColumnHeadersDefaultCellStyle.BackColor, _FillGridColorHeader)
        Dim hPen As Color = IIf(_UseDataGridColorInreport, GridColor, _GridHeaderPen)
        Dim bPen As Color = IIf(_UseDataGridColorInreport, GridColor, _BodyGridPens)
        DrawRow(g, m, cols, total, y, -1, hFont, hFill, hPen)
        While PrintRow < RowCount AndAlso y + cFont.GetHeight(g) + 4 <= m.Bottom
            If Not Rows(PrintRow).IsNewRow Then DrawRow(g, m, cols, total, y, PrintRow, cFont, IIf(_UseDataGridColorInreport, Rows(PrintRow).InheritedStyle.BackColor, Color.White), bPen)
            PrintRow += 1
        End While
        g.DrawString("Page " & PageNo, cFont, Brushes.Black, m.Left, e.PageBounds.Bottom - _LocationOfPageNo)
        e.HasMorePages = PrintRow < RowCount
    End Sub
    ''' <summary>Draws one printed line, row = -1 being the header; widths follow the grid's, scaled to the page.</summary>
    Private Sub DrawRow(ByVal g As Graphics, ByVal m As Rectangle, ByVal cols As List(Of DataGridViewColumn), ByVal total As Single, ByRef y As Single, ByVal row As Integer, ByVal f As Font, ByVal fill As Color, ByVal line As Color)
        Dim x As Single = m.Left, h As Single = f.GetHeight(g) + 4
        Using b As New SolidBrush(fill), p As New Pen(line)
            For Each c As DataGridViewColumn In cols
                Dim w As Single = c.Width * m.Width / total
                Dim r As New RectangleF(x, y, w, h)
                g.FillRectangle(b, r)
                g.DrawRectangle(p, x, y, w, h)
                g.DrawString(If(row < 0, c.HeaderText, "" & Rows(row).Cells(c.Index).FormattedValue), f, Brushes.Black, RectangleF.Inflate(r, -2, -2))
                x += w
            Next
        End Using
        y += h
    End Sub
#End Region
End Class
