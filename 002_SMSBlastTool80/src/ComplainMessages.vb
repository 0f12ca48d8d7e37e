Option Explicit On
Imports Microsoft.Office.Interop
Imports System.Data.OleDb


''' <summary>
''' Shows inbound messages whose complaint text is non-empty in the grid, optionally narrowed by a
''' date range and a mobile number. Showing the form, clicking Execute and every edit of the mobile
''' box all run btnExecute_Click, which builds an AND-clause suffix and passes it to LoadSQL for the
''' query and fill.
''' </summary>
Public Class ComplainMessages
    Dim GenQuery As String = "select sysID as SN,Message as OriginalText,ComplaintMsg,DateSent,TimeSent from intbound where ComplaintMsg<>''"

    Private Sub LoadSQL(ByVal sw As String)

        ' For either ODBC type, the date and time columns are reformatted, e.g. 2024-03-05 and
        ' 02:30:15 PM.
        If (CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5) Or ((CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1)) Then
            GenQuery = "select sysID as SN,Message as OriginalText,ComplaintMsg,DATE_FORMAT(DateSent, '%Y-%m-%d') as DateSent,DATE_FORMAT(TimeSent, '%h:%i:%S %p') as TimeSent from intbound where ComplaintMsg<>''"
        End If
        ' sw is appended after the WHERE condition, so it must be empty or start with AND.
        grd.CommandText = GenQuery & " " & sw
        grd.FillGrid()

    End Sub
    Private Sub txtSearchMobile_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtSearchMobile.TextChanged
        ' Each keystroke re-runs the full query.
        btnExecute_Click(Nothing, Nothing)
    End Sub

    Private Sub btnExecute_Click(sender As System.Object, e As System.EventArgs) Handles btnExecute.Click
        Dim sd As String = ""

        If chkUseD.Checked = True Then
            sd &= "   And DateSent>='" & FromDate.Text & "' AND  DateSent<='" & ToDate.Text & "'"
        End If
        If txtSearchMobile.Text <> "" Then
            sd &= " AND Mobile=" & CLVar.GenTool.addbackslash(txtSearchMobile.Text, NorvinixFunctions.DBType.DBString, False)
        End If
        LoadSQL(sd)
        ' The column sizing mode is applied after the grid is refilled.
        If OptFill.Checked Then grd.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill _
       Else grd.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells

    End Sub

    Private Sub ComplainMessages_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown
        btnExecute_Click(Nothing, Nothing)
    End Sub
End Class
