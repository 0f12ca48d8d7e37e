''' <summary>
''' Lists inbound SMS rows from the intbound table in a grid, filters them by mobile prefix, code
''' name or date range, and moves the filtered rows into intboundtemp. Every filter path goes
''' through LoadSQL, which stores its WHERE clause in GenWhere. The archive button reuses that
''' stored clause, so it acts on the filter last applied to the grid, not on what the text boxes
''' currently hold.
''' </summary>
Public Class MessageArchive
    ''' <summary>
    ''' Last WHERE clause passed to LoadSQL, including its leading keyword; when it is empty,
    ''' archiving covers every row in intbound.
    ''' </summary>
    Dim GenWhere As String = ""
    ''' <summary>
    ''' sw is appended straight after the FROM clause, so it must be empty or begin with a where
    ''' keyword.
    ''' </summary>
    Private Sub LoadSQL(ByVal sw As String)
        Dim sqlstring As String = "select sysID as SN,Message,Mobile,format(DateSent,'yyyy-mm-dd') as [Date Sent] ,format(TimeSent,'hh:mm:ss AMPM') as [Time Sent] from intbound "
        grd.CommandText = sqlstring & " " & sw
        GenWhere = sw
        grd.FillGrid()
    End Sub

    ''' <summary>
    ''' Each keystroke refilters by mobile prefix, with single quotes doubled; typing 0917 gives
    ''' where Mobile like '0917%'. This replaces any date or code name filter set by btnExecute.
    ''' </summary>
    Private Sub txtSearchMobile_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchMobile.TextChanged
        LoadSQL(" where Mobile like '" & txtSearchMobile.Text.Replace("'", "''") & "%'")
    End Sub

    ''' <summary>
    ''' The first active condition supplies Where and later ones add AND. Mobile and code name are
    ''' matched exactly here, unlike the prefix match used while typing.
    ''' </summary>
    Private Sub btnExecute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExecute.Click
        Dim str As String = ""
        If chkUseD.Checked Then
            str = str & "   where DateSent>='" & FromDate.Text & "' AND  DateSent<='" & ToDate.Text & "'"
        End If
        If txtSearchMobile.Text <> "" Then
            If str <> "" Then
                str = str & " AND Mobile=" & GenTool.addbackslash(txtSearchMobile.Text, NorvinixFunctions.DBType.DBString, False)
            Else
                str = str & " Where Mobile=" & GenTool.addbackslash(txtSearchMobile.Text, NorvinixFunctions.DBType.DBString, False)
            End If
        End If
        If txtCName.Text <> "" Then
            If str <> "" Then
                str = str & " AND codename=" & GenTool.addbackslash(txtCName.Text, NorvinixFunctions.DBType.DBString, False)
            Else
                str = str & " Where codename=" & GenTool.addbackslash(txtCName.Text, NorvinixFunctions.DBType.DBString, False)
            End If
        End If
        LoadSQL(str)

        If OptFill.Checked Then
            grd.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Else
            grd.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        End If
    End Sub

    Private Sub btnArchive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnArchive.Click
        Try
            Dim str As String = "select count(sysID) from intbound " & GenWhere
            Dim num As Int64 = CLng(Val(GenTool.getSingleValue(str)))
            If num = 0 Then
                MessageBox.Show("You don't have enough record to archive,please try again later", "No record found")
                Exit Sub
            End If
            If MessageBox.Show("Are you sure you want to archive " & num.ToString & " record(s)", "Choose either Yes or No", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            If MessageBox.Show("Are you really sure you want to move " & num.ToString & " record(s) to archive", "Choose either Yes or No", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            ' maxID is read before the copy, so the insert and the delete share the same sysID
            ' ceiling. With no filter and a maxID of 500, both statements use where sysID<=500.
            Dim maxID As Int64 = CLng(Val(GenTool.getSingleValue("select max(sysID) from intbound " & GenWhere)))
            Dim archWhere As String
            If GenWhere.Trim = "" Then archWhere = " where sysID<=" & maxID.ToString Else archWhere = GenWhere & " AND sysID<=" & maxID.ToString
            str = "insert into intboundtemp (Message,Mobile,DateSent,TimeSent,executed,CodeName,ComplaintMsg,transCode)  Select Message,Mobile,DateSent,TimeSent,executed,CodeName,ComplaintMsg,transCode from intbound " & archWhere
            ' The delete runs only after a successful copy. If the delete fails, the rows remain
            ' in both tables.
            If GenTool.ExecuteSQL(str) Then
                str = "Delete from intbound " & archWhere
                If GenTool.ExecuteSQL(str) Then
                    MessageBox.Show("Archiving records was successful", "OK")
                Else
                    MessageBox.Show("Records were copied to archive but could not be removed from inbound", "Fail")
                End If
                ' Reloads the grid with the same stored filter.
                LoadSQL(GenWhere)
            Else
                MessageBox.Show("Archiving records was not successful", "Fail")
            End If
        Catch ex As Exception
            GrabError(ex.Message, Me.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Same as the mobile search, but by code name prefix; it replaces any mobile filter.
    ''' </summary>
    Private Sub txtCName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCName.TextChanged
        LoadSQL(" where CodeName like '" & txtCName.Text.Replace("'", "''") & "%'")
    End Sub
End Class
