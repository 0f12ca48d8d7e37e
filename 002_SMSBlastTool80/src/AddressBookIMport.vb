''' <summary>
''' Lets the user filter address-book contacts into a grid, then joins their mobile numbers into one
''' comma-separated string and hands it to a sending form. Every filter control calls CompleteSQL
''' with an extra WHERE fragment. CompleteSQL builds a base query in the dialect of the current
''' database type, limits it to the current user when SystemConfigRight is False, and refills the
''' grid. btnLoad_Click reads column 2 of each grid row, optionally reformats each number with the
''' typed zip code, and writes the result into the txtmobile box of DestinationForm. It casts that
''' form according to SendToType and then disposes this form, so callers should set both properties
''' before showing it.
''' </summary>
Public Class AddressBookIMport
    ''' <summary>
    ''' When True, CompleteSQL returns at once and the grid keeps its current rows; the Shown
    ''' handler resets it to False.
    ''' </summary>
    Dim _IsBirthDay As Boolean
    ''' <summary>
    ''' Defaults to BulkSMS, so if no caller sets it the numbers go to a Send_SMS form.
    ''' </summary>
    Dim _SendToType As CLVar.SendTypeForm = CLVar.SendTypeForm.BulkSMS
    ''' <summary>
    ''' btnLoad_Click casts this to the form type matching _SendToType, so the two must agree or the
    ''' cast throws into its Catch block.
    ''' </summary>
    Dim _frmw As Form
    Public Property IsBirthDay() As Boolean
        Get
            Return _IsBirthDay
        End Get
        Set(ByVal value As Boolean)
            _IsBirthDay = value
        End Set
    End Property
    Public Property SendToType() As CLVar.SendTypeForm
        Get
            Return _SendToType
        End Get
        Set(ByVal value As CLVar.SendTypeForm)
            _SendToType = value
        End Set
    End Property

     
    Public Property DestinationForm() As Form
        Get
            Return _frmw
        End Get
        Set(ByVal value As Form)
            _frmw = value
        End Set
    End Property
    Private Sub cboSearchGruop_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSearchGruop.SelectedIndexChanged 
        ' Filters on the group ID held in txtGruopID rather than on the combo's text, and appends
        ' no Order By, so rows come back in whatever order the database returns.
        CompleteSQL(" AND addressbook.GroupID=" & CLVar.GenTool.addbackslash(txtGruopID.Text, NorvinixFunctions.DBType.DBString, False))
       
    End Sub

    Private Sub AddressBookIMport_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' The empty Catch means a failure here leaves the form open with whatever was loaded up to
        ' that point.
        Try
            ' Loads the group combo before the first, unfiltered query.
            cboSearchGruop.Refresh_SQL(False, "")
            txtZipCode.Text = CLVar.ZipCodeName
            txtMaxCharacter.Text = CLVar.MobileMaxDigit

            ' With no argument this lists every contact, or only the current user's contacts when
            ' SystemConfigRight is False.
            CompleteSQL()
            _IsBirthDay = False
            grd.Columns(0).Width = 80
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnRemove1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove1.Click
        Try
            ' The prompt reads column 0 of the selected row before the row count is checked; any
            ' exception is swallowed by the empty Catch.
            If MessageBox.Show("Are you sure you want to remove " & grd.Rows(grd.SelectedRow).Cells(0).Value & _
                             " from the list", "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            ElseIf grd.RowCount < 1 Then
                Exit Sub
            ElseIf Not grd.CurrentRow.IsNewRow Then
                grd.Rows.Remove(grd.CurrentRow)
            Else
                For i As Integer = 0 To grd.ColumnCount - 1
                    grd.Rows(grd.SelectedRow).Cells(i).Value = ""
                Next
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveAll.Click
        If MessageBox.Show("Are you sure you want to clear the grid", "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        Else
            ' Shrinks the grid to one row, so the loop below runs exactly once and blanks the
            ' first four cells of that row.
            Me.grd.RowCount = 1
            For i As Integer = 0 To grd.RowCount - 1
                grd.Rows(i).Cells(0).Value = ""
                grd.Rows(i).Cells(1).Value = ""
                grd.Rows(i).Cells(2).Value = ""
                grd.Rows(i).Cells(3).Value = ""
            Next
        End If
    End Sub
 

    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        Try
            ' Val yields 0 for blank or non-numeric text, so such input fails the check below;
            ' this check runs even when chkNoFormat is unchecked.
            Dim maxMobile As Int16 = CShort(Val(txtMaxCharacter.Text))
            If maxMobile < 2 Then
                MessageBox.Show("You have not entered your maximum character of your mobile", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtMaxCharacter.Focus()
                Exit Sub
            End If
            ' Strips plus signs so a typed "+44" is stored and later prefixed as "44".
            txtZipCode.Text = txtZipCode.Text.Replace("+", "")
            If txtZipCode.Text = "" Then
                MessageBox.Show("You have not entered your zip code", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtZipCode.Focus()
                Exit Sub
            End If
            If MessageBox.Show("Are you sure you want to continue", "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            Dim dest As New Text.StringBuilder
            Dim strArr() As String

            ' Column 2 of each row is split on commas, so one cell may hold several numbers.
            For i As Integer = 0 To grd.RowCount - 1

                If grd.Rows(i).Cells(2).Value.ToString.Trim <> "" Then


                    strArr = grd.Rows(i).Cells(2).Value.ToString.Trim.Split(","c)
                    ' Only the last grid row drops the comma after its final number; every earlier
                    ' row always ends in a comma, so entries from consecutive rows stay separated.
                    If i = grd.RowCount - 1 Then
                        For k As Int16 = 0 To strArr.Length - 1
                            ' Pieces where Val is 0, such as empty strings from doubled commas,
                            ' are skipped.
                            If Val(strArr(k)) <> 0 Then
                                If k = strArr.Length - 1 Then
                                    If chkNoFormat.Checked Then
                                        ' Keeps the rightmost maxMobile-1 characters and prefixes
                                        ' the zip code. Example: zip "44", maxMobile 10, entry
                                        ' "0201234567" gives Right = "201234567" and then
                                        ' "44201234567".
                                        dest.Append(txtZipCode.Text.Trim & Microsoft.VisualBasic.Right(strArr(k), maxMobile - 1))
                                    Else
                                        dest.Append(strArr(k))
                                    End If

                                Else
                                    If chkNoFormat.Checked Then
                                        dest.Append(txtZipCode.Text.Trim & Microsoft.VisualBasic.Right(strArr(k), maxMobile - 1) & ",")
                                    Else
                                        dest.Append(strArr(k) & ",")
                                    End If
                                End If

                            End If
                        Next
                    Else
                        ' For rows other than the last, every accepted number is followed by a
                        ' comma.
                        For k As Int16 = 0 To strArr.Length - 1
                            If Val(strArr(k)) <> 0 Then
                                If chkNoFormat.Checked Then
                                    dest.Append(txtZipCode.Text.Trim & Microsoft.VisualBasic.Right(strArr(k), maxMobile - 1) & ",")
                                Else
                                    dest.Append(strArr(k) & ",")
                                End If

                            End If
                        Next
                    End If
                End If
            Next
            If DestinationForm Is Nothing Then DestinationForm = New Send_SMS
            ' Each branch writes the same string into txtmobile and brings the form forward,
            ' activating it if it is already visible and showing it otherwise.
            If _SendToType = CLVar.SendTypeForm.BulkSMS Then
                With CType(DestinationForm, Send_SMS)
                    .txtmobile.Text = dest.ToString
                    If .Visible Then
                        .Activate()
                    Else
                        .Show()
                    End If
                End With
            ElseIf _SendToType = CLVar.SendTypeForm.SingleSMS Then
                With CType(DestinationForm, Send_Single_SMS)
                    .txtmobile.Text = dest.ToString
                    If .Visible Then
                        .Activate()
                    Else
                        .Show()
                    End If
                End With
            ElseIf _SendToType = CLVar.SendTypeForm.ScheduleSMS Then
                With CType(DestinationForm, Schedule_Message)
                    .txtmobile.Text = dest.ToString
                    If .Visible Then
                        .Activate()
                    Else
                        .Show()
                    End If
                End With
            ElseIf _SendToType = CLVar.SendTypeForm.useModem Then
                With CType(DestinationForm, SMSViaModem)
                    .txtmobile.Text = dest.ToString
                    If .Visible Then
                        .Activate()
                    Else
                        .Show()
                    End If
                End With
            End If


            ' The form is disposed once the numbers are handed off; nothing is read back from it.
            Me.Dispose()
        Catch ex As Exception
            ' The error is logged with the form's caption before the user is told to retry.
            CLVar.GrabError(ex.Message, Text)
            MessageBox.Show("Error occured please try again", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub grd_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grd.MouseDoubleClick
        ' Double-clicking the grid runs the whole load, including its validation and confirmation
        ' prompts.
        btnLoad_Click(sender, e)
    End Sub

    Private Sub btnbirthday_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbirthday.Click
        Try
            Dim strz As String = ""
            ' The picker's text is parsed into dtV, and the queries below use only its Date part.
            dtV.Value = dptbirthday.Text
            ' With no group chosen, the filter is by date of birth only; otherwise GroupID is
            ' added as well. ODBC types pass the date through addbackslash with type 2, MSSQL and
            ' Compact compare DOB to a 'yyyy-MM-dd' literal, and any other type applies the
            ' database's format function to DOB before comparing.
            If txtGruopID.Text = "" Then
                If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 _
          OrElse CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Then
                    CompleteSQL(" AND " & " DOB=" & CLVar.GenTool.addbackslash(dtV.Value.Date, 2, False) & " Order By Surname")
                ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_MSSQL _
                OrElse CLVar._TypeOfDatabase = CLVar.DataBaseTypes.SQL_Server_Compact_Edition Then
                    CompleteSQL(" AND " & " DOB='" _
                                & Format(dtV.Value.Date, "yyyy-MM-dd") & "'  Order By Surname")
                Else
                    CompleteSQL(" AND " & " format(DOB,'yyyy-mm-dd')='" _
                                & (Format(dtV.Value.Date, "yyyy-MM-dd")) & "'  Order By Surname")
                End If
            Else
                If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 _
         OrElse CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Then

                    CompleteSQL("  AND " & "  DOB=" & CLVar.GenTool.addbackslash(dtV.Value.Date, 2, False) _
                                & "  AND GroupID=" & CLVar.GenTool.addbackslash(txtGruopID.Text, NorvinixFunctions.DBType.DBString, False) _
                                & " Order By Surname")
                ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_MSSQL _
           OrElse CLVar._TypeOfDatabase = CLVar.DataBaseTypes.SQL_Server_Compact_Edition Then
                    CompleteSQL("  AND " & " DOB='" _
                                & Format(dtV.Value.Date, "yyyy-MM-dd") & "' AND GroupID=" & CLVar.GenTool.addbackslash(txtGruopID.Text, NorvinixFunctions.DBType.DBString, False) _
                                & " Order By Surname")
                Else
                    CompleteSQL("  AND " & " format(DOB,'yyyy-mm-dd')='" _
                                & (Format(dtV.Value.Date, "yyyy-MM-dd")) _
                                & "' AND GroupID=" & CLVar.GenTool.addbackslash(txtGruopID.Text, NorvinixFunctions.DBType.DBString, False) & " Order By Surname")
                End If
            End If

        Catch ex As Exception
            CLVar.GrabError(ex.Message, Text)
            MessageBox.Show("Error occured please try again", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub txtSurnameSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSurnameSearch.TextChanged
        ' Doubling single quotes keeps a surname such as O'Neil inside the string literal, and the
        ' trailing % makes this a prefix match.
        CompleteSQL(" AND Surname like'" & txtSurnameSearch.Text.Replace("'", "''") & "%' Order By Surname ")
    End Sub

    Private Sub NorvinixButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NorvinixButton3.Click
        ' Clears the group filter inputs only; the grid is not requeried.
        cboSearchGruop.Text = "" : txtGruopID.Clear()
    End Sub

    Private Sub txtMobileNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMobileNo.TextChanged
        ' Prefix match on the mobile number, with the same quote doubling as the surname search.
        CompleteSQL(" AND Mobile like'" & txtMobileNo.Text.Replace("'", "''") & "%' Order By Surname")
    End Sub

    Private Sub chkNoFormat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNoFormat.CheckedChanged
        ' The zip code and length inputs are shown only while reformatting is on.
        If chkNoFormat.Checked Then
            lblReformat.Visible = True
            txtZipCode.Visible = True
            lblReformat1.Visible = True
            txtMaxCharacter.Visible = True
        Else
            lblReformat.Visible = False
            txtZipCode.Visible = False
            lblReformat1.Visible = False
            txtMaxCharacter.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Each call builds its query afresh from the base SELECT plus SQLValue, so filters from
    ''' earlier calls never combine.
    ''' </summary>
    Sub CompleteSQL(Optional ByVal SQLValue As String = "")
        If _IsBirthDay = True Then Exit Sub
        ' The default uses & for concatenation; MSSQL and Compact switch to +, and ODBC types wrap
        ' DOB in concat and quote the alias. SN is the constant '1' for every row.
        Dim sql As String = "Select '1' as SN, Surname & ' ' & Othernames as CompleteName,Mobile,DOB as [Date Of Birth],GroupName from addressbook,addressgroup " _
                           & " where addressbook.GroupID=addressgroup.TransCode "
        If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_MSSQL _
            OrElse CLVar._TypeOfDatabase = CLVar.DataBaseTypes.SQL_Server_Compact_Edition Then
            sql = "Select '1' as SN, Surname + ' ' + Othernames as CompleteName,Mobile,DOB as [Date Of Birth],GroupName from addressbook,addressgroup " _
                & " where addressbook.GroupID=addressgroup.TransCode "
        ElseIf CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 _
                  OrElse CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Then
            sql = "Select '1' as SN, Surname & ' ' & Othernames as CompleteName,Mobile,concat(DOB) as 'Date Of Birth',GroupName from addressbook,addressgroup " _
                & " where addressbook.GroupID=addressgroup.TransCode "
        End If

        ' Users without config rights see only their own contacts; this clause is placed before
        ' the caller's fragment so that any Order By in the fragment stays last.
        If Not CLVar.SystemConfigRight Then

            SQLValue = " And UserID=" & CLVar.UserID & " " & SQLValue

        End If

        ' The filtered query runs once, and then the grid is left holding the unfiltered base
        ' query.
        grd.CommandText = sql & SQLValue
        grd.FillGrid()
        grd.CommandText = sql
        ' The caption reports the grid's row count after the fill.
        Me.Text = "Import (" & grd.RowCount.ToString & " contact(s) )"
    End Sub

    Private Sub AddressBookIMport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The staff filter controls are shown, and the staff list is loaded, only for users with
        ' config rights.
        cboStaff.Visible = CLVar.SystemConfigRight
        cboStaffName.Visible = CLVar.SystemConfigRight
        If CLVar.SystemConfigRight Then cboStaffName.Refresh_SQL(False, "")
    End Sub

    Private Sub NorvinixButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NorvinixButton2.Click
        ' Switches to ImportSystemContacts, passing on the same destination and send type, then
        ' disposes this form.
        Dim A As New ImportSystemContacts
        A.DestinationForm = DestinationForm
        A.SendToType = _SendToType
        A.Show()
        Me.Dispose()
    End Sub

    Private Sub cboStaffName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStaffName.SelectedIndexChanged
        ' Filters by staff only while cboStaff is checked; a blank txtSysID becomes 0 through Val.
        If cboStaff.Checked Then
            CompleteSQL(" AND addressbook.UserID=" & Val(txtSysID.Text) & " Order By Surname")
        End If
    End Sub
End Class
