''' <summary>
''' Manages address groups and lets the user browse the contacts they can see. Group names fill
''' lstGroup and their TransCodes fill lstGroudID at the same index. Double-clicking a name loads it
''' into the editor and stores its code in transCode, which the update and delete handlers then use.
''' Save, update and delete each run their SQL, write an audit entry, record the change with
''' SaveInTempTable (1 insert, 2 update, 3 delete), refresh the lists and reset the editor. The
''' contact grid is rebuilt by MakeGruopSearch, and the perform_ hooks and CheckMobileNos share
''' SaveValue to choose the change code for contacts.
''' </summary>
Public Class AddressBook
    ''' <summary>
    ''' Holds the group name as loaded by double-click, with single quotes prefixed by a backslash;
    ''' it only feeds the update audit text.
    ''' </summary>
    Dim B4Edit As String = ""
    Dim UploadSQL As String = ""
    ''' <summary>
    ''' TransCode of the group in the editor: taken from lstGroudID on double-click, or generated
    ''' during save. btnClear_Click does not reset it.
    ''' </summary>
    Dim transCode As String = ""
    ''' <summary>
    ''' Change code that perform_afterall passes for a contact: CheckMobileNos sets it to 1 and
    ''' perform_before_Update sets it to 2.
    ''' </summary>
    Dim SaveValue As Int16 = 1
    Private Sub AddressBook_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        grd.BackgroundColor = Color.White
        ' Groups load first, then the grid is filled with no extra filter.
        RefreshList()
        MakeGruopSearch()
        btnSave.ButtonType = NorvinixButton.ActionButton.SaveType
    End Sub

    Private Sub btnClear_Click(sender As System.Object, e As System.EventArgs) Handles btnClear.Click
        ' Puts the editor back into new-group mode, where only Save is enabled.
        btnUpdateGruop.Enabled = False
        btnSaveGroup.Enabled = True
        btnDeleteGroup.Enabled = False
        txtGroup.Text = ""
        B4Edit = ""
    End Sub

    Private Sub btnSaveGroup_Click(sender As System.Object, e As System.EventArgs) Handles btnSaveGroup.Click
        If txtGroup.Text = "" Then Return
        If MessageBox.Show("Are you sure you want to save this record", "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Return
        ' The new code is a random code, then a unique code, then another random code; it becomes
        ' the row's TransCode and also the key sent to SaveInTempTable.
        transCode = GenTool.GenerateRNDCode(True, True) & GenTool.GenerateUniqueCode() & GenTool.GenerateRNDCode(True, True)
        ' IsPublic is stored as 1 or 0 from chkStatus, and the row is tagged with the current
        ' UserID.
        If GenTool.ExecuteDatabase("Insert Into AddressGroup (IsPublic,GroupName,UserID,TransCode) VALUES (" & IIf(chkStatus.Checked, 1, 0) & "," & GenTool.addbackslash(txtGroup.Text, NorvinixFunctions.DBType.DBString, False) & "," & UserID & "," & GenTool.addbackslash(transCode, NorvinixFunctions.DBType.DBString, False) & " )", False) Then
            Call GenTool.CreateAuditHistory(txtGroup.Text & " Was Created On Address Book")
            Call GenTool.SaveInTempTable("AddressGroup", 1, transCode, "")
            MessageBox.Show("Record saved successfully", "Ok", MessageBoxButtons.OK, MessageBoxIcon.Question)
            transCode = ""
            Call RefreshList()
            ' Calls the clear handler to empty the editor and restore the button states.
            btnClear_Click(sender, e)
        Else
            MessageBox.Show("Record Failed", "Please try again later")
        End If
    End Sub

    Private Sub btnDeleteGroup_Click(sender As System.Object, e As System.EventArgs) Handles btnDeleteGroup.Click
        If txtGroup.Text = "" Then Return
        ' Counts contacts whose GroupID equals this group's TransCode. Val turns a non-numeric
        ' result into 0, which skips the extra warning.
        Dim nosGroup As Int64 = CLng(Val(GenTool.JustAValue("Select Count(TransCode) from addressbook where GroupID=" & GenTool.addbackslash(transCode, NorvinixFunctions.DBType.DBString, False))))
        If nosGroup > 0 Then
            If MessageBox.Show("You Have " & nosGroup.ToString & " Record(s) Associated With This Group Name,Doing This Will Clear The Records From Your Address Book, Do You Still Want To Continue", "Choose Either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then Exit Sub
        End If
        If MessageBox.Show("Are you sure you want to delete this record", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Return
        ' The group row is deleted first. Its contacts are queued and removed only if that delete
        ' succeeds.
        If GenTool.ExecuteDatabase("Delete  from AddressGroup where transCode=" & GenTool.addbackslash(transCode, NorvinixFunctions.DBType.DBString, False), False) Then
            ' Queues each contact's TransCode in uploadtable with DbType 3. This must run before
            ' the next line, which deletes the rows this select reads.
            GenTool.ExecuteWithValues("Insert into uploadtable(TableName,DbType,dbUID,ExtraSQL) select 'addressbook',3,TransCode,'' from addressbook where GroupID=@p0", transCode)
            GenTool.ExecuteWithValues("Delete from addressbook where GroupID=@p0", transCode)
            GenTool.CreateAuditHistory(" Address Group Name ::: " & txtGroup.Text & " :::Deleted!")
            MessageBox.Show("Records Deleted Successfully", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
            GenTool.SaveInTempTable("AddressGroup", 3, transCode, "")
            B4Edit = ""
            RefreshList()
            btnClear_Click(sender, e)
        Else
            MessageBox.Show("Record Delete Failed", "Failed", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub btnUpdateGruop_Click(sender As System.Object, e As System.EventArgs) Handles btnUpdateGruop.Click
        If txtGroup.Text = "" Then Return
        If MessageBox.Show("Are you sure you want to update this record", "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Return
        ' Resets uploadstatus to 0 together with the new name and visibility, for the row matching
        ' the loaded transCode.
        If GenTool.ExecuteSQL("Update AddressGroup set uploadstatus=0,GroupName=" & GenTool.addbackslash(txtGroup.Text, NorvinixFunctions.DBType.DBString, False) & ",IsPublic=" & IIf(chkStatus.Checked, 1, 0) & " where TransCode=" & GenTool.addbackslash(transCode, NorvinixFunctions.DBType.DBString, False)) Then
            ' The audit text pairs the name as first loaded with the edited name.
            GenTool.CreateAuditHistory(B4Edit & " Was Changed To " & txtGroup.Text & " In Address Book Group")
            B4Edit = ""
            MessageBox.Show("Record updated successfully", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
            GenTool.SaveInTempTable("AddressGroup", 2, transCode, "")
            RefreshList()
            btnClear_Click(sender, e)
        Else
            MessageBox.Show("Record failed", "Error!")
        End If
    End Sub


    Private Sub RefreshList()

        Try
            ' Lists groups with IsPublic=0 for every user, plus groups with IsPublic=1 that belong
            ' to the current UserID, sorted by name.
            GenTool.CommandText = "select GroupName,TransCode from addressgroup where (IsPublic=0) Or  (IsPublic=1 AND UserID=" & UserID & ") order by GroupName"
            ' Fills the name list and the code list together. lstGroup_MouseDoubleClick depends on
            ' both lists staying aligned by index.
            GenTool.FillCombos(lstGroup, lstGroudID)
            cboUser.Refresh_SQL(False, "")
            Me.cboSearchGruop.Items.Clear()
            ' The search combo is rebuilt as a copy of the group names.
            For i = 0 To lstGroup.Items.Count - 1
                cboSearchGruop.Items.Add(lstGroup.Items(i))
            Next
        Catch ex As Exception

            ' Errors are logged with the form title and method name, and no message is shown to
            ' the user.
            CLVar.GrabError(ex.Message, Me.Text & ":::RefreshList")
        End Try

    End Sub


    Private Sub lstGroup_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lstGroup.MouseDoubleClick
        ' A SelectedIndex of -1 means nothing is selected.
        If lstGroup.SelectedIndex < 0 Then Exit Sub
        txtGroup.Text = lstGroup.SelectedItem
        B4Edit = txtGroup.Text.Replace("'", "\'")
        ' The code sits at the same index in lstGroudID as the name in lstGroup.
        transCode = lstGroudID.Items(lstGroup.SelectedIndex)
        btnUpdateGruop.Enabled = True
        btnSaveGroup.Enabled = False
        btnDeleteGroup.Enabled = True
    End Sub


    ''' <summary>
    ''' Deletes every contact in the group chosen through cboUser and txtGruopID but keeps the group
    ''' itself, then records each removed contact with code 3.
    ''' </summary>
    Private Sub btnEmptyGroup_Click(sender As Object, e As EventArgs) Handles btnEmptyGroup.Click
        Dim Prg As New SendSMSProcess
        Try
            ' The group's text and its ID are both required; otherwise a hint is shown.
            If cboUser.Text <> "" And txtGruopID.Text <> "" Then
                If MessageBox.Show("Are you sure you want to empty " & cboUser.Text, "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then Exit Sub
                ' The count is shown in the second confirmation and later decides whether an audit
                ' entry is written.
                Dim nosRecord As Int64 = CLng(Val(GenTool.getSingleValue("Select count(TransCode)  from addressbook where GroupID=" & GenTool.addbackslash(txtGruopID.Text, NorvinixFunctions.DBType.DBString, False))))
                If MessageBox.Show("You are about to delete " & nosRecord.ToString & " data from  " & cboUser.Text & " Group,Are you SURE you wan to continue", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then Exit Sub
                ' The TransCodes are read before the delete, because the rows are gone afterwards.
                Dim DS As DataSet = GenTool.DataSetData("select TransCode from addressbook where GroupID=" & GenTool.addbackslash(txtGruopID.Text, NorvinixFunctions.DBType.DBString, False))
                Dim delData As String = ""
                Prg.Show()
                Prg.Text = "Preparing delete process..."
                Application.DoEvents()
                If Not DS Is Nothing AndAlso DS.Tables(0).Rows.Count > 0 Then
                    For i As Long = 0 To DS.Tables(0).Rows.Count - 1
                        ' Advances the progress bar using the total row count and the current
                        ' index.
                        Call GenTool.Docountering(Prg.Bar1, Prg.lblCounter, DS.Tables(0).Rows.Count, CInt(i), "")
                        Dim DR As DataRow = DS.Tables(0).Rows(CInt(i))
                        ' Builds a comma-separated list; for example, three rows give "A1,B2,C3".
                        If delData = "" Then
                            delData = DR(0)
                        Else
                            delData &= "," & DR(0)
                        End If
                        DR = Nothing
                        ' DoEvents keeps the progress form repainting during long loops.
                        Application.DoEvents()
                    Next
                    DS.Dispose()
                End If
                If GenTool.ExecuteDatabase("Delete from addressbook where GroupID=" & GenTool.addbackslash(txtGruopID.Text, NorvinixFunctions.DBType.DBString, False), False) Then
                    ' No audit entry is written when the group was already empty.
                    If nosRecord <> 0 Then GenTool.CreateAuditHistory("Deleted " & nosRecord.ToString & " contact(s) from " & cboUser.Text)
                    ' RemoveEmptyEntries makes an empty delData produce zero fields, so the loop
                    ' below never runs; "A1,B2" gives two fields.
                    Dim fields() As String = delData.Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries)
                    Prg.Text = "Cleaing up the system...please wait"
                    Application.DoEvents()
                    For a As Long = 0 To fields.Length - 1
                        Call GenTool.Docountering(Prg.Bar1, Prg.lblCounter, fields.Length, CInt(a), "")
                        ' Each removed contact is recorded with code 3.
                        GenTool.SaveInTempTable("addressbook", 3, fields(CInt(a)), "")
                        Application.DoEvents()
                    Next
                    MessageBox.Show("Group emptied successfully", "Success")
                Else
                    MessageBox.Show("Group empty failed", "failed")
                End If
            Else
                MessageBox.Show("You have not selected the group you want to empty", "Choose Group Name")
            End If
        Catch ex As Exception
            CLVar.GrabError(ex.Message, Me.Text & ":::btnEmptyGroup")
            MessageBox.Show("Group empty failed", "failed")
        Finally
            ' Finally runs on every exit from the Try, including the early Exit Sub after a "No"
            ' answer, so the progress form is always disposed.
            Prg.Dispose()
        End Try
    End Sub

    Private Sub txtSurnameSearch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSurnameSearch.KeyPress
        Select Case e.KeyChar
            ' Only the Enter key triggers a search. The text becomes a prefix pattern, so "Ade"
            ' searches for "Ade%".
            Case ChrW(Keys.Return)
                Call MakeGruopSearch(" And Surname like " & GenTool.addbackslash(txtSurnameSearch.Text & "%", NorvinixFunctions.DBType.DBString, False))
        End Select
    End Sub

    Private Sub txtSearchMobile_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSearchMobile.KeyPress
        Select Case e.KeyChar
            Case ChrW(Keys.Return)
                Call MakeGruopSearch(" And addressbook.Mobile like " & GenTool.addbackslash(txtSearchMobile.Text & "%", NorvinixFunctions.DBType.DBString, False))
        End Select
    End Sub

    Private Sub grd_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles grd.RowsAdded
        ' Shows the current grid row count in the window title.
        Me.Text = "Address Book( " & grd.RowCount & " )"
    End Sub

    Private Sub cboSearchGruop_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboSearchGruop.SelectedIndexChanged
        ' Filters the grid to the exact group name chosen.
        MakeGruopSearch(" AND AddressGroup.GroupName=" & GenTool.addbackslash(cboSearchGruop.Text, NorvinixFunctions.DBType.DBString, False))
    End Sub
    Private Sub MakeGruopSearch(Optional ByVal SqlSearch As String = "")
        Dim qry As String = ""
        ' SqlSearch is placed between the join conditions and the visibility filter, so it must
        ' begin with " And". The SN column is the constant '1' for every row.
        qry = "Select '1' as SN,AddressBook.TransCode, Surname, Othernames,addressbook.Mobile,DOB,EmailAddress,GeneralNote,GroupName,StaffNames as [Created By],IsPublic,addressbook.UserID,addressbook.GroupID from addressbook,AddressGroup,applicationusers  where addressbook.GroupID=AddressGroup.TransCode AND addressbook.userID=applicationusers.SysId " & SqlSearch & " AND (AddressGroup.IsPublic=0 Or  (AddressGroup.IsPublic=1 AND AddressGroup.UserID=" & UserID & ")) Order By Surname"
        grd.CommandText = qry
        grd.FillGrid()
    End Sub

    Sub perform_afterall()
        ' Records the contact in txtTransCode with code 1 or 2, depending on which hook last set
        ' SaveValue.
        GenTool.SaveInTempTable("addressbook", SaveValue, txtTransCode.Text, "")
    End Sub
    Sub perform_afterdelete()
        GenTool.SaveInTempTable("addressbook", 3, txtTransCode.Text, "")
    End Sub
    Sub perform_before_Update()
        SaveValue = 2
    End Sub
    Sub CheckMobileNos()
        ' OnInsertClose becomes true when a contact in the selected group already has this mobile
        ' number.
        OnInsertClose = GenTool.HasRows("Select TransCode from addressbook where Mobile=" & GenTool.addbackslash(NorvinixTextBox1.Text, NorvinixFunctions.DBType.DBString, False) & " AND GroupID=" & GenTool.addbackslash(txtGruopID.Text, NorvinixFunctions.DBType.DBString, False))
        If OnInsertClose Then
            MessageBox.Show("The Mobile Number Is Already Existing In The Group Selected,Please Choose Another Group Name Or Change The Number", "Duplicate Definition", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        ' The code is reset to 1 and a fresh TransCode is generated whether or not a duplicate was
        ' found. This code is built as a unique code followed by two random codes.
        SaveValue = 1
        txtTransCode.Text = GenTool.GenerateUniqueCode() & GenTool.GenerateRNDCode(True, True) & GenTool.GenerateRNDCode(True, True)
    End Sub
    Private Enum SaveOption
        Insert = 0
        Update = 1
        Delete = 2
        UpdateGroup = 3

    End Enum

    ''' <summary>
    ''' Opens the address book report form; any exception from creating or showing it is caught and
    ''' ignored.
    ''' </summary>
    Private Sub NorvinixButton2_Click_1(sender As Object, e As EventArgs) Handles NorvinixButton2.Click
        Try
            Dim frm As New AdressBookReport
            frm.Show()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the duplicate-check form in the same way.
    ''' </summary>
    Private Sub btnDuplicate_Click(sender As Object, e As EventArgs) Handles btnDuplicate.Click
        Try
            Dim frm As New CheckDuplicate
            frm.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub NorvinixCheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles NorvinixCheckBox1.CheckedChanged
        ' When checked, the date picker's Tag is cleared; when unchecked, it is set back to "DOB".
        If NorvinixCheckBox1.Checked Then
            NorvinixDatePicker1.Tag = ""
        Else
            NorvinixDatePicker1.Tag = "DOB"
        End If
    End Sub
End Class
