''' <summary>
''' Lists mobile numbers stored more than once within the same address group, and opens dialogs that
''' remove the extra entries. btnExecute builds a grouped SQL query into the shared SQLB field and
''' hands it to the grid. When the checkbox is ticked, that query is limited to the group whose
''' TransCode is typed in txtGroupID. The single-delete paths build a follow-up query from the
''' mobile in the selected grid row, while delete-all reuses SQLB, so it reruns the search first.
''' </summary>
Public Class CheckDuplicate

    ''' <summary>
    ''' Holds the most recently built duplicate query; btnDeleteAll_Click passes it on only after
    ''' btnExecute_Click has rebuilt it.
    ''' </summary>
    Dim SQLB As String = ""
    Private Sub CheckDuplicate_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        cboUser.Refresh_SQL(False, "")
    End Sub

    Private Sub CkhByGroupName_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CkhByGroupName.CheckedChanged
        ' The query set here is replaced whenever btnExecute_Click runs.
        If CkhByGroupName.Checked Then
            SQLB = "Select count(addressbook.TransCode) as SN,max(GroupName) as [Group Name] ,count(Mobile) as Frequency ," & _
            "Mobile from addressbook,addressgroup where addressbook.GroupID=addressgroup.TransCode  " & _
            " group by Mobile,GroupID HAVING count(Mobile)>1  "
        End If
    End Sub

    Private Sub btnExecute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExecute.Click
        ' Grouping by Mobile and GroupID with HAVING count(Mobile)>1 reports repeats within one
        ' group only; a number stored twice in group 5 gives one row with Frequency 2, while one
        ' copy in each of two groups gives nothing.
        SQLB = "Select count(addressbook.TransCode) as SN,max(GroupName) as [Group Name] ,count(Mobile) as Frequency,Mobile from addressbook,addressgroup where addressbook.GroupID=addressgroup.TransCode group by Mobile,GroupID HAVING count(Mobile)>1  "
        If CkhByGroupName.Checked Then
            ' addbackslash with DBString formats the typed group id as a string value before it is
            ' joined into the SQL.
            SQLB = "Select count(addressbook.TransCode) as SN,max(GroupName) as [Group Name] ,count(Mobile) as Frequency,Mobile from addressbook,addressgroup where addressbook.GroupID=addressgroup.TransCode AND addressgroup.TransCode=" & CLVar.GenTool.addbackslash(txtGroupID.Text, NorvinixFunctions.DBType.DBString, False) & " group by Mobile,GroupID HAVING count(Mobile)>1  "
        End If
        grd.CommandText = SQLB
        grd.FillGrid()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            Dim DeleteOneByOne As New DeleteOnlyDuplicate
            ' Cells(3) is Mobile, the fourth column of the grid query (SN, Group Name, Frequency,
            ' Mobile); the follow-up query lists that number's records in every group, and any
            ' failure reading the selected row is shown in a message box.
            DeleteOneByOne.MobileSQL = "Select addressbook.TransCode,Mobile,GroupName,Surname,Othernames from addressbook,addressgroup where addressbook.GroupID=addressgroup.TransCode AND Mobile=" & CLVar.GenTool.addbackslash(CStr(grd.Rows(grd.SelectedRow).Cells(3).Value), NorvinixFunctions.DBType.DBString, False)
            DeleteOneByOne.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub grd_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grd.MouseDoubleClick
        ' Answering No leaves without opening the delete dialog.
        If MessageBox.Show("Do You Want To Open Delete Dialogue", "Choose Either Yes Or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        Try
            Dim DeleteOneByOne As New DeleteOnlyDuplicate
            DeleteOneByOne.MobileSQL = "Select addressbook.TransCode,Mobile,GroupName,Surname,Othernames from addressbook,addressgroup where addressbook.GroupID=addressgroup.TransCode AND Mobile=" & CLVar.GenTool.addbackslash(CStr(grd.Rows(grd.SelectedRow).Cells(3).Value), NorvinixFunctions.DBType.DBString, False)
            DeleteOneByOne.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnDeleteAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteAll.Click
        ' Rerunning the search rebuilds SQLB from the current checkbox and group id and refreshes
        ' the grid, so the dialog gets the query the user sees.
        btnExecute_Click(sender, e)
        Dim DeleteAll As New DeleteAllDuplicate
        If CkhByGroupName.Checked Then
            ' GTransCode is set only when filtering by group; otherwise it keeps the dialog's own
            ' default.
            DeleteAll.GTransCode = txtGroupID.Text
        End If
        DeleteAll.MobileSQL = SQLB
        DeleteAll.Show()
    End Sub

    Private Sub NorvinixButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NorvinixButton2.Click
        cboUser.Text = ""
    End Sub
End Class
