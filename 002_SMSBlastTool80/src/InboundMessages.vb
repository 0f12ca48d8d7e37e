''' <summary>
''' Lists inbound messages in a grid, filtered by date range, mobile number and code name. Each
''' filter path builds a WHERE fragment and passes it to LoadSQL, which prefixes a select on the
''' table chosen by the archive checkbox and refills the grid. Showing the form and editing the
''' mobile box both run the Execute button's path. Typing a code name instead runs its own prefix
''' search, which drops the date and mobile filters.
''' </summary>
Public Class InboundMessages
    Private Sub LoadSQL(ByVal sw As String)
        Dim sql As String = "select sysID as SN,Message,Mobile,format(DateSent,'yyyy-mm-dd') as [Date Sent],format(TimeSent,'hh:mm:ss AMPM') as [Time Sent] from " & IIf(chkArchive.Checked, "intboundtemp", "intbound")

        ' For the two ODBC database types, concat replaces format for the date and time columns,
        ' and aliases use single quotes instead of brackets.
        If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 OrElse CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Then
            sql = "select sysID as SN,Message,Mobile,concat(DateSent) as 'Date Sent',concat(TimeSent) as 'Time Sent' from " & IIf(chkArchive.Checked, "intboundtemp", "intbound")
        End If

        ' sw must start with a space or be empty; an empty sw lists every row.
        grd.CommandText = sql & " " & sw
        grd.FillGrid()
    End Sub
    Private Sub txtSearchMobile_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchMobile.TextChanged
        btnExecute_Click(Nothing, Nothing)
    End Sub

    Private Sub btnExecute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExecute.Click
        Dim s As String = ""
        ' Both date bounds are inclusive.
        If chkUseD.Checked Then s = s & "   where DateSent>='" & FromDate.Text & "' AND  DateSent<='" & ToDate.Text & "'"
        If txtSearchMobile.Text <> "" Then
            ' Whichever filter comes first opens with Where and later ones join with AND, so a
            ' mobile alone gives " Where Mobile=...".
            If s <> "" Then s += " AND Mobile=" & CLVar.GenTool.addbackslash(txtSearchMobile.Text, NorvinixFunctions.DBType.DBString, False) Else s += " Where Mobile=" & CLVar.GenTool.addbackslash(txtSearchMobile.Text, NorvinixFunctions.DBType.DBString, False)
        End If
        If txtCName.Text <> "" Then
            If s <> "" Then s += " AND codename=" & CLVar.GenTool.addbackslash(txtCName.Text, NorvinixFunctions.DBType.DBString, False) Else s += " Where codename=" & CLVar.GenTool.addbackslash(txtCName.Text, NorvinixFunctions.DBType.DBString, False)
        End If
        LoadSQL(s)
        If OptFill.Checked Then
            grd.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        Else
            grd.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
        End If
    End Sub

    Private Sub txtCName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCName.TextChanged
        ' A prefix match, so typing AB gives like 'AB%'.
        LoadSQL(" where CodeName like '" & EscapeLiteral(txtCName.Text) & "%'")
    End Sub

    ''' <summary>
    ''' Backslashes are doubled only for the ODBC types, then single quotes are doubled, so O'Neil
    ''' becomes O''Neil.
    ''' </summary>
    Private Function EscapeLiteral(ByVal value As String) As String
        If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 OrElse CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Then
            value = value.Replace("\", "\\")
        End If
        Return value.Replace("'", "''")
    End Function

    Private Sub InboundMessages_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        btnExecute_Click(Nothing, Nothing)
    End Sub
End Class
