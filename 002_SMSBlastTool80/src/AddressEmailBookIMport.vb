' Lists address-book contacts that have an email address in the grid, narrows them by group,
' surname, email prefix, birth date or staff user, and passes their emails as one comma list to a
' SendBulkMail form. Every filter handler builds a SQL fragment that CompleteSQL appends to a
' fixed base query before refilling the grid. The user can then remove rows or clear the grid.
' btnLoad_Click, also reached by double-clicking the grid, reads the email column of the remaining
' rows, fills the composer's To box and disposes this form.
Imports System.Text
Public Class AddressEmailBookIMport

    Friend frmw As Form
    Private Sub cboSearchGruop_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Single quotes in the group name are doubled so that the name stays inside the SQL string
        ' literal.
        CompleteSQL(" AND addressbook.GroupName='" & cboSearchGruop.Text.Replace("'", "''") & "'")

    End Sub

    Private Sub AddressBookIMport_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            cboSearchGruop.Refresh_SQL(False, "")
            ' "None" is inserted after the refresh, so it is always the first item in the list.
            cboSearchGruop.Items.Insert(0, "None")

            ' An empty fragment loads every contact whose EmailAddress is not empty.
            CompleteSQL("")
            grd.Columns(0).Width = 80

            ' The staff checkbox and staff list are shown only when SystemConfigRight is set, and
            ' the staff names are loaded only in that case.
            cboStaff.Visible = CLVar.SystemConfigRight
            cboStaffName.Visible = CLVar.SystemConfigRight
            If CLVar.SystemConfigRight Then
                cboStaffName.Refresh_SQL(False, "")
            End If
        Catch ex As Exception
            MessageBox.Show("Error occured please try again", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnRemove1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove1.Click

        If MessageBox.Show("Are you sure you want to remove " & grd.Rows(grd.SelectedRow).Cells(0).Value & " from the list", "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then

            Exit Sub
        End If

        If grd.RowCount < 1 Then
            Exit Sub
        End If

        ' The uncommitted new row is not removed. Its cells are blanked instead.
        If grd.CurrentRow.IsNewRow = False Then
            grd.Rows.Remove(grd.CurrentRow)
        Else
            For i As Integer = 0 To grd.ColumnCount - 1
                grd.Rows(grd.SelectedRow).Cells(i).Value = ""
            Next
        End If


    End Sub

    Private Sub btnRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveAll.Click

        If MessageBox.Show("Are you sure you want to clear the grid", "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then

            Exit Sub
        End If

        ' Shrinking the grid to one row leaves a single row, and the loop blanks its four cells.
        grd.RowCount = 1
        For i As Integer = 0 To grd.RowCount - 1
            grd.Rows(i).Cells(0).Value = ""
            grd.Rows(i).Cells(1).Value = ""
            grd.Rows(i).Cells(2).Value = ""
            grd.Rows(i).Cells(3).Value = ""

        Next

    End Sub

    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        If MessageBox.Show("Are you sure you want to continue", "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Try
            Dim sb As New StringBuilder
            ' Joins the EmailAddress cell (column 2) of every row into one comma list, dropping
            ' empty pieces. For example, rows "a@x,b@y" and "c@z" give "a@x,b@y,c@z". A cell whose
            ' Value is Nothing, such as the uncommitted new row, is skipped.
            For i As Integer = 0 To grd.RowCount - 1

                If Convert.ToString(grd.Rows(i).Cells(2).Value).Trim <> "" Then
                    Dim spl() As String = grd.Rows(i).Cells(2).Value.ToString.Trim.Split(",")
                    ' Only the last row omits the comma after its final piece. Every earlier piece
                    ' gets a trailing comma. For rows "a,b" and "c," this builds "a,b,c,", because
                    ' the empty piece after "c" is skipped, and TrimEnd below reduces it to
                    ' "a,b,c".
                    If i = grd.RowCount - 1 Then
                        For k As Short = 0 To spl.Length - 1
                            If spl(k) <> "" Then
                                If k = spl.Length - 1 Then
                                    sb.Append(spl(k))
                                Else
                                    sb.Append(spl(k) & ",")
                                End If

                            End If

                        Next
                    Else
                        For k As Short = 0 To spl.Length - 1
                            If spl(k) <> "" Then
                                sb.Append(spl(k) & ",")
                            End If

                        Next

                    End If

                End If
            Next
            ' The caller can set frmw to the composer that receives the recipients. Otherwise a
            ' new SendBulkMail is created and shown.
            If frmw Is Nothing Then
                frmw = New SendBulkMail
                frmw.Show()
            End If
            Dim frm As SendBulkMail = frmw
            frm.txtTo.Text = sb.ToString().TrimEnd(","c)
            ' The import form is disposed once the recipients have been handed over.
            Me.Dispose()
        Catch ex As Exception
            MessageBox.Show("Error occured please try again", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub grd_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grd.MouseDoubleClick
        ' A double-click follows the same path as Load, including the confirmation prompt.
        btnLoad_Click(sender, e)
    End Sub

    Private Sub btnbirthday_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbirthday.Click
        Try
            ' If the text is not a valid date, CDate throws InvalidCastException, which the empty
            ' Catch ignores without changing the grid.
            dtV.Value = CDate(dptbirthday.Text)
            ' The invariant yyyy-MM-dd format gives the same date text under any regional setting.
            Dim dobText As String = dtV.Value.ToString("yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)
            ' With no group ID the filter uses only the birth date. Otherwise it also requires a
            ' matching GroupID.
            If txtGruopID.Text = "" Then
                ' For the ODBC database types, DOB is compared directly with the date text, which
                ' is passed through addbackslash as a DBString.
                If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 OrElse CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Then
                    CompleteSQL(" AND  DOB=" & CLVar.GenTool.addbackslash(dobText, NorvinixFunctions.DBType.DBString, False) & " Order By Surname")
                Else
                    ' format() is applied to DOB so that only the date part is compared.
                    CompleteSQL(" AND  format(DOB,'yyyy-mm-dd')='" & dobText & "' Order By Surname")
                End If
            Else
                If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 OrElse CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Then
                    CompleteSQL("  AND   DOB=" & CLVar.GenTool.addbackslash(dobText, NorvinixFunctions.DBType.DBString, False) & "  AND GroupID=" & CLVar.GenTool.addbackslash(txtGruopID.Text, NorvinixFunctions.DBType.DBString, False) & " Order By Surname")
                Else
                    CompleteSQL("  AND  format(DOB,'yyyy-mm-dd')='" & dobText & "' AND GroupID=" & CLVar.GenTool.addbackslash(txtGruopID.Text, NorvinixFunctions.DBType.DBString, False) & " Order By Surname")
                End If
            End If
        Catch ex As InvalidCastException
        Catch ex As Exception
            MessageBox.Show("Error occured please try again", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub txtSurnameSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSurnameSearch.TextChanged
        ' This is a prefix match. Quotes are doubled, but any % or _ the user types still acts as
        ' a LIKE wildcard.
        CompleteSQL(" AND Surname like'" & txtSurnameSearch.Text.Replace("'", "''") & "%' Order By Surname")

    End Sub

    Private Sub NorvinixButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NorvinixButton3.Click
        ' This clears the group selection and its ID but does not reload the grid.
        cboSearchGruop.Text = ""
        txtGruopID.Clear()
    End Sub

    Private Sub txtMobileNo_TextChanged(sender As Object, e As System.EventArgs) Handles txtMobileNo.TextChanged
        ' Despite the textbox's name, this matches the start of EmailAddress.
        CompleteSQL(" AND EmailAddress like'" & txtMobileNo.Text.Replace("'", "''") & "%' Order By Surname")

    End Sub


    ''' <summary>
    ''' SQLValue is appended right after "where EmailAddress&lt;&gt;''", so it must be empty or
    ''' begin with " AND ". It may end with an Order By clause.
    ''' </summary>
    Private Sub CompleteSQL(ByVal SQLValue As String)
        Dim SQLCommand As String = "Select  sysID as [SN],concat(Surname,' ',Othernames) as CompleteName,EmailAddress,DOB as 'Date Of Birth' from addressbook where EmailAddress<>'' "

        If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 OrElse CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Then
            ' For the ODBC database types, DOB is wrapped in concat() so that the column comes
            ' back as text.
            SQLCommand = "Select  sysID as [SN],concat(Surname,' ',Othernames) as CompleteName,EmailAddress,concat(DOB) as 'Date Of Birth' from addressbook where EmailAddress<>'' "
        End If

        grd.CommandText = SQLCommand & SQLValue
        grd.FillGrid()
        ' The base query is restored after filling, so the filter does not stay in CommandText.
        grd.CommandText = SQLCommand
        Me.Text = "Import (" & grd.RowCount.ToString & " contact(s) )"


    End Sub

    Private Sub cboSearchGruop_SelectedIndexChanged_1(sender As System.Object, e As System.EventArgs) Handles cboSearchGruop.SelectedIndexChanged
        ' This filters on txtGruopID rather than on the combo text. Val yields 0 for empty or
        ' non-numeric text, so the fragment is always a numeric comparison.
        CompleteSQL(" AND addressbook.GroupID=" & Val(txtGruopID.Text))

    End Sub

    Private Sub cboStaffName_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboStaffName.SelectedIndexChanged
        ' The staff filter applies only while the staff checkbox is checked. It uses Val of
        ' txtSysID, which gives 0 for empty text.
        If cboStaff.Checked Then
            CompleteSQL(" AND UserID=" & Val(txtSysID.Text) & " Order By Surname")

        End If
    End Sub
End Class
