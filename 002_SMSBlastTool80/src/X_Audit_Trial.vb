''' <summary>
''' Shows audit records joined to their application users in a grid, filtered by an optional date
''' range, user and activity. The search handler builds extra AND clauses from the ticked boxes and
''' passes them to LoadSQL, which picks a query shaped for the two ODBC database types or a default
''' one, fills the grid and keeps the clause in GenWhere. Pressing Escape disposes the form.
''' </summary>
Public Class X_Audit_Trial
    Dim GenWhere As String = ""
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Try
            Dim moreSearch As String = ""
            If chkDate.Checked Then
                If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 OrElse CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Then
                    moreSearch &= " AND DateRecorded>='" & SqlSafe(DFrom.Text) & "' AND DateRecorded <='" & SqlSafe(DTo.Text) & "' "
                Else
                    ' The default branch uses # date literals, so any # is stripped from the typed
                    ' text to keep the literal closed.
                    moreSearch &= " AND DateRecorded between #" & Replace(DFrom.Text, "#", "") & "# AND #" & Replace(DTo.Text, "#", "") & "# "
                End If
            End If
            ' Val then CLng forces a whole number, so "12abc" gives 12 and empty text gives 0.
            If chkUser.Checked Then moreSearch &= " AND audit.UserID=" & CLng(Val(txtSelectedUserID.Text))
            If chkActivities.Checked Then moreSearch &= " AND audit.Activity='" & SqlSafe(cboSearchByAct.Text) & "'"
            LoadSQL(moreSearch)
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Function SqlSafe(ByVal value As String) As String
        Dim safe As String = value
        ' Backslashes are doubled only for the ODBC types; quotes are always doubled, so O'Neil
        ' becomes O''Neil.
        If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 OrElse CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Then safe = Replace(safe, "\", "\\")
        Return Replace(safe, "'", "''")
    End Function
    Private Sub LoadSQL(Optional ByVal w As String = "")
        ' w is appended straight after the WHERE join, so it must begin with " AND" or be empty.
        Dim SQL As String = " select audit.sysID as [SN],Activity,StaffNames, DateRecorded as [Date Recorded], TimeRecorded  as [Time Recorded],SystemName  from audit,applicationusers where applicationusers.sysID=audit.UserID " & w
        If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 OrElse CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Then
            SQL = " select audit.sysID as [SN],Activity,StaffNames,DATE_FORMAT(DateRecorded, '%Y-%m-%d') as DateRecorded,DATE_FORMAT(TimeRecorded, '%h:%i:%S %p') as TimeRecorded,SystemName  from audit,applicationusers where applicationusers.sysID=audit.UserID " & w
        End If
        grd.CommandText = SQL
        grd.FillGrid()
        grd.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        GenWhere = w
    End Sub
    Private Sub X_Audit_Trial_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Try
                Me.Dispose()
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub X_Audit_Trial_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        cboToNames.Refresh_SQL(False, "")
        cboSearchByAct.Refresh_SQL(False, "")
    End Sub
End Class
