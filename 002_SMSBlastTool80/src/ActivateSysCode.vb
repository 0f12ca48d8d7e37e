''' <summary>
''' A form that lists code groups in a grid, flags each group whose codes are all active, and writes
''' the chosen on/off state back to the codeconfig table. On show, the grid is filled, a flag column
''' is appended at index 4, and each row's flag is set from two count queries. Saving reads that
''' same column and issues one update per row. Double-clicking a row opens a separate list of that
''' group's codes, built from a query string passed to the new form.
''' </summary>
Public Class ActivateSysCode
    Private Sub ActivateSysCode_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            grd.FillGrid()
            grd.Columns(1).Width = 50
            grd.Columns(1).ReadOnly = True
            grd.Columns(2).ReadOnly = True
            grd.Columns(2).Width = 300
            grd.ColumnHeadersVisible = True
            GroupNameData.Name = "SetCodeFlag"
            GroupNameData.HeaderText = "Set Code Flag"

            ' The appended column is addressed as index 4 from here on, which lines up only when
            ' the filled grid already has four columns.
            Me.grd.Columns.AddRange(New DataGridViewColumn() {Me.GroupNameData})
            grd.Columns(4).Width = 100
            Dim lng As Long
            Dim codeGroupName As String
            Dim strCount1 As String
            Dim strCount2 As String
            For lng = 0 To grd.RowCount - 1
                ' The group name is taken from column 2, and its single quotes are
                ' backslash-escaped so it can sit inside the quoted SQL literal.
                codeGroupName = grd.Rows(lng).Cells(2).Value.ToString.Replace("'", "\'")
                strCount1 = "select count(sysID) from codeconfig where codeGroup='" + codeGroupName + "' and codeStatus=1"
                strCount2 = "select count(sysID) from codeconfig where codeGroup='" + codeGroupName + "'"
                strCount1 = CLVar.GenTool.getSingleValue(strCount1)
                strCount2 = CLVar.GenTool.getSingleValue(strCount2)

                ' The flag is True only when the active count equals the total count. For example,
                ' 3 active of 5 gives False, and a group with 0 of 0 codes gives True.
                grd.Rows(lng).Cells(4).Value = IIf(Val(strCount1) <> Val(strCount2), False, True)
            Next
        Catch ex As Exception
            CLVar.GrabError(ex.Message, Text)
        End Try
    End Sub

  
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.Click
        Try

            Dim lngSelected As Long = 0
            Dim lng As Long = 0
            Dim strSQL As String

            For lng = 0 To grd.RowCount - 1
                If CBool(grd.Rows(lng).Cells(4).Value) Then lngSelected = lngSelected + 1
                Application.DoEvents()
            Next
            ' If no row is flagged, saving turns every group off, so an extra confirmation is
            ' asked for first.
            If lngSelected = 0 Then
                If MessageBox.Show("You have not set any code group active, all are turned off.Do you want to continue", "Choose either Yes or No", System.Windows.Forms.MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then Exit Sub
            End If
            If MessageBox.Show("Are you really sure you want to update these records", "Choose either Yes or No", System.Windows.Forms.MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then Exit Sub

            strSQL = ""
            ' Each row runs its own update. If one throws, the rows before it stay updated, and
            ' neither the audit entry nor the success message is written.
            For lng = 0 To grd.RowCount - 1
                strSQL = ""
                If CBool(grd.Rows(lng).Cells(4).Value) Then
                    strSQL = "Update codeconfig set codeStatus=1 where codeGroup=" + CLVar.GenTool.addbackslash(CStr(grd.Rows(lng).Cells(2).Value), 0, False)
                Else
                    strSQL = "Update codeconfig set codeStatus=0 where codeGroup=" + CLVar.GenTool.addbackslash(CStr(grd.Rows(lng).Cells(2).Value), 0, False)
                End If
                System.Windows.Forms.Application.DoEvents()

                CLVar.GenTool.ExecuteSQL(strSQL)

            Next

            CLVar.GenTool.CreateAuditHistory("Code Status Modified")
            MessageBox.Show("Code modified successfully", "OK")
        Catch ex As Exception
            MessageBox.Show("Error Occured", "Fail")
        End Try
    End Sub

    Private Sub grd_MouseDoubleClick(ByVal sender As System.Object, ByVal e As MouseEventArgs) Handles grd.MouseDoubleClick
        Try
            Dim frm2ShowList As New CopyViewMobile
            Dim codeGroup As String
            codeGroup = CStr(grd.Rows(grd.SelectedRow).Cells(2).Value)
            codeGroup = codeGroup.Replace("'", "\'")
            ' The query is set before Show, and it lists every code in the double-clicked row's
            ' group along with its current status.
            frm2ShowList.ShowSQL = "select sysID as SN,codeName,codeRealName,codeType,codeDescription,replyMode,codeStatus as codeStatus from codeconfig where codeGroup='" + codeGroup + "'"
            frm2ShowList.Show()
            frm2ShowList.Text = "Code History"
        Catch ex As Exception

        End Try


    End Sub
End Class
