''' <summary>
''' Lists register rows joined to their code configuration in the grid `grd` and narrows them by
''' filters. Every filter path builds a string of " AND ..." conditions and hands it to LoadSQL,
''' which appends it to the base query and refills the grid. Typing a mobile number or picking a
''' code name reloads with that single condition. The Execute button combines the date range, code
''' name and mobile number, then sets column sizing.
''' </summary>
Public Class Central_Register
    ''' <summary>
    ''' The WHERE clause already holds the join condition, so every appended filter must begin with
    ''' AND.
    ''' </summary>
    Dim GenQuery As String = "select register.sysID as [SN],mobileNumber,dateCreated,timeCreated, codeconfig.firstField,register.FirstPart,codeconfig.secondField,register.secondPart, codeconfig.thirdField,register.thirdPart,register.codeName from register,codeconfig where register.codeName=codeconfig.codeName "
    Private Sub Central_Register_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        cboCodeName.Refresh_SQL(False, "")
    End Sub
    Private Sub LoadSQL(ByVal sw As String)
        ' For ODBC database types the field is overwritten with a query that formats the date as
        ' year-month-day and the time as 12-hour with AM/PM. The change persists for later calls.
        If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 OrElse CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Then
            GenQuery = "select register.sysID as [SN],mobileNumber,DATE_FORMAT(dateCreated, '%Y-%m-%d') as dateCreated,DATE_FORMAT(timeCreated, '%h:%i:%S %p') as timeCreated, codeconfig.firstField,register.FirstPart,codeconfig.secondField,register.secondPart, codeconfig.thirdField,register.thirdPart,register.codeName from register,codeconfig where register.codeName=codeconfig.codeName "
        End If
        ' An empty sw yields the unfiltered join of all register rows.
        grd.CommandText = GenQuery & " " & sw
        grd.FillGrid()
    End Sub
    Private Sub txtSearchMobile_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearchMobile.TextChanged
        ' This runs on every keystroke, and an empty box still adds the mobileNumber condition.
        LoadSQL(" AND mobileNumber=" + CLVar.GenTool.addbackslash(txtSearchMobile.Text, 0, False))
    End Sub
    Private Sub cboCodeName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCodeName.SelectedIndexChanged
        LoadSQL(" AND register.codeName=" + CLVar.GenTool.addbackslash(cboCodeName.Text, 0, False))
    End Sub

    Private Sub btnExecute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExecute.Click
        Dim sw As String = ""
        ' Both date bounds are inclusive and apply only while chkUseD is checked.
        If chkUseD.Checked Then sw = sw + "   And dateCreated>=" + CLVar.GenTool.addbackslash(FromDate.Text, 0, False) + " AND  dateCreated<=" + CLVar.GenTool.addbackslash(ToDate.Text, 0, False)
        ' Conditions combine with AND, so setting both a code name and a mobile number returns
        ' only rows matching both.
        If cboCodeName.Text <> "" Then sw += " AND register.codeName=" + CLVar.GenTool.addbackslash(cboCodeName.Text, 0, False)
        If txtSearchMobile.Text <> "" Then sw += " AND mobileNumber=" + CLVar.GenTool.addbackslash(txtSearchMobile.Text, 0, False)
        LoadSQL(sw)
        ' Column sizing is set after the grid has been refilled.
        If OptFill.Checked Then
            grd.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        Else
            grd.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
        End If
    End Sub
End Class
