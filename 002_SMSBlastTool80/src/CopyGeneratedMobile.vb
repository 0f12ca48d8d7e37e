''' <summary>
''' Lets a user create a generated address group and copy a batch of generated mobile numbers,
''' identified by a transaction code, into the address book under a chosen group. When shown, the
''' form loads the group list and the codes of batches not yet copied, leaving out the code passed
''' in through Transcode. Copying inserts address book rows for the active code, then marks the
''' batch as copied so it drops out of the code list. The view button opens a separate form listing
''' the numbers of the selected batch.
''' </summary>
Public Class CopyGeneratedMobile
    Inherits BaseForm
    ''' <summary>
    ''' Batch code to copy. The caller sets it before showing the form, and any code picked in
    ''' cboExistTranscode replaces it at copy time.
    ''' </summary>
    Friend Transcode As String = ""
    Private Sub btnSaveGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveGroup.Click

        ' Group names must be unique, so a name that already returns rows is rejected before any
        ' insert.
        Dim sql As String = "select TransCode from addressgroup where GroupName=" & CLVar.GenTool.addbackslash(txtGroupname.Text, NorvinixFunctions.DBType.DBString, False)
        If CLVar.GenTool.HasRows(sql) = True Then
            MessageBox.Show("The group name is already existing, please choose another name", "Duplicate", MessageBoxButtons.OK)
            Exit Sub
        End If
        If MessageBox.Show("Are you sure you want to create this group", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        ' The group's code is a random code, then a unique code, then another random code. The
        ' same value is passed to SaveInTempTable.
        Dim transID As String = CLVar.GenTool.GenerateRNDCode(True, True) & CLVar.GenTool.GenerateUniqueCode() & CLVar.GenTool.GenerateRNDCode(True, True)
        sql = "insert into addressgroup (GroupName,UserID, IsGenerated,TransCode) values (" & CLVar.GenTool.addbackslash(txtGroupname.Text, NorvinixFunctions.DBType.DBString, False) & "," & CLVar.UserID & ",1," & CLVar.GenTool.addbackslash(transID, NorvinixFunctions.DBType.DBString, False) & ")"
        If CLVar.GenTool.ExecuteSQL(sql) = True Then
            CLVar.GenTool.SaveInTempTable("addressgroup", 1, transID, "")
            MessageBox.Show("Record saved!", "Ok")
            txtGroupname.Clear()
            ' Reloads the group list so the new group can be selected straight away.
            cboGroupName.Refresh_SQL(False, "")
        Else
            MessageBox.Show("Record failed, please try again", "Fail")
        End If
    End Sub

    Private Sub CopyGeneratedMobile_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        cboGroupName.Refresh_SQL(False, "")
        ' Leaves out the form's own Transcode, which stays the default batch when nothing is
        ' picked.
        cboExistTranscode.CommandText = "select distinct TransCode from generatedmobile where IsInAddressBook=0 AND TransCode<>" & CLVar.GenTool.addbackslash(Transcode, NorvinixFunctions.DBType.DBString, False)
        cboExistTranscode.Refresh_SQL(False, "")
    End Sub

    Private Sub btnCopyNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyNow.Click
        If cboGroupName.Text = "" Then
            MessageBox.Show("Please select group name", "Group name must be selected")
            cboGroupName.Focus()
            Exit Sub
        End If
        ' An empty selection keeps the Transcode already set on the form.
        If cboExistTranscode.Text <> "" Then
            Transcode = cboExistTranscode.Text
        End If
        Dim sql As String = ""
        ' Copies every number of the batch in one insert-select. The group ID comes from
        ' txtGruopID, not from the combo text. The stored code joins TransCode and GTransCode, cut
        ' to 99 characters.
        sql = "insert into addressbook (Surname, Othernames, GeneralNote,GroupID,Mobile,UserID,TransCode ) select 'mobile generation','mobile generation','Mobile generated on ' & now()," & CLVar.GenTool.addbackslash(txtGruopID.Text, NorvinixFunctions.DBType.DBString, False) & ",GSM," & CLVar.UserID & ",left(TransCode & GTransCode,99) from generatedmobile where TransCode=" & CLVar.GenTool.addbackslash(Transcode, NorvinixFunctions.DBType.DBString, False)
        If CLVar.GenTool.ExecuteSQL(sql) = True Then
            MessageBox.Show("Copy was successful", "Success")
            ' The batch is marked as copied only after the insert succeeds, so a failed copy
            ' leaves it listed.
            sql = "Update generatedmobile SET IsInAddressBook=1 where TransCode=" & CLVar.GenTool.addbackslash(Transcode, NorvinixFunctions.DBType.DBString, False)
            CLVar.GenTool.ExecuteSQL(sql)
            ' The exclusion of the form's code is dropped here, so the list shows every batch
            ' still not copied.
            cboExistTranscode.CommandText = "select distinct TransCode from generatedmobile where IsInAddressBook=0"
            cboExistTranscode.Refresh_SQL(False, "")
        Else
            MessageBox.Show("Copy failed", "Failure")

        End If
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        If cboExistTranscode.Text = "" Then
            MessageBox.Show("Please choose TransID", "Select TransID")
            cboExistTranscode.Focus()
            Exit Sub
        End If
        Try
            Dim objFrm As New CopyViewMobile
            ' SN shows each row's sysID, and the query is built from the selected batch code.
            objFrm.ShowSQL = "select sysID as SN,GSM as 'Generated Mobile' from generatedmobile where TransCode=" & CLVar.GenTool.addbackslash(cboExistTranscode.Text, NorvinixFunctions.DBType.DBString, False)
            objFrm.Show()

        Catch ex As Exception

        End Try
    End Sub
End Class
