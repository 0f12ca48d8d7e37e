''' <summary>
''' Loads application users who have a mobile number into a four-column grid (serial, name, mobile,
''' category) and lets the user drop rows. It then joins the mobile values into one comma-separated
''' string and hands that string to a sending form picked by SendToType. btnView_Click resets the
''' grid and SerialNo before LoadSQLDate appends rows, which keeps serial numbers and row indexes in
''' step. btnLoad_Click, also reached by double-clicking the grid, can put a prefix on each number,
''' writes the text into the target's txtmobile box, shows or activates that form and disposes this
''' one. DestinationForm and SendToType are set by the caller and passed on to AddressBookIMport.
''' </summary>
Public Class ImportSystemContacts
    Dim _SendToType As CLVar.SendTypeForm = CLVar.SendTypeForm.BulkSMS
    Dim _frmw As Form
    ''' <summary>
    ''' Running count of loaded rows, used both as the displayed serial and to size the grid;
    ''' btnView_Click resets it to 0 before each load.
    ''' </summary>
    Dim SerialNo As Long = 0
    Public Property SendToType() As CLVar.SendTypeForm
        Get
            Return _SendToType
        End Get
        Set(ByVal value As CLVar.SendTypeForm)
            _SendToType = value
        End Set
    End Property
    ''' <summary>
    ''' When still Nothing at load time, a new Send_SMS is created; a form whose type does not match
    ''' SendToType makes the CType in btnLoad_Click throw, which lands in its Catch.
    ''' </summary>
    Public Property DestinationForm() As Form
        Get
            Return _frmw
        End Get
        Set(ByVal value As Form)
            _frmw = value
        End Set
    End Property
    Private Sub btnRemove1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove1.Click
        Try
            If MessageBox.Show("Are you sure you want to remove " & grd.Rows(grd.SelectedRow).Cells(0).Value & " from the list", "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            If grd.RowCount < 1 Then Exit Sub
            ' A committed row can be removed outright, but the grid's new-row placeholder cannot,
            ' so its cells are blanked instead.
            If grd.CurrentRow.IsNewRow = False Then
                grd.Rows.Remove(grd.CurrentRow)
            Else
                For x As Integer = 0 To grd.ColumnCount - 1
                    grd.Rows(grd.SelectedRow).Cells(x).Value = ""
                Next
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveAll.Click
        If MessageBox.Show("Are you sure you want to clear the grid", "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        ' Cutting RowCount to 1 drops every other row, and the loop then blanks the four cells of
        ' the single row left, so the grid ends with one empty row rather than none.
        grd.RowCount = 1
        For x As Integer = 0 To grd.RowCount - 1
            grd.Rows(x).Cells(0).Value = ""
            grd.Rows(x).Cells(1).Value = ""
            grd.Rows(x).Cells(2).Value = ""
            grd.Rows(x).Cells(3).Value = ""
        Next
    End Sub
    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        Try
            ' Val gives 0 for empty or non-numeric text, which fails this check; both this and the
            ' prefix check run even when chkNoFormat is unchecked and the boxes are hidden.
            Dim MaxChar As Int16 = Val(txtMaxCharacter.Text)
            If MaxChar < 2 Then
                MessageBox.Show("You have not entered your maximum character of your mobile", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtMaxCharacter.Focus()
                Exit Sub
            End If
            ' Plus signs are stripped so the prefix is digits only, e.g. "+234" becomes "234".
            txtZipCode.Text = txtZipCode.Text.Replace("+", "")
            If txtZipCode.Text = "" Then
                MessageBox.Show("You have not entered your zip code", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtZipCode.Focus()
                Exit Sub
            End If
            If MessageBox.Show("Are you sure you want to continue", "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
            Dim strBuilder As New System.Text.StringBuilder
            For x As Integer = 0 To grd.RowCount - 1
                ' Column 2 holds the mobile text, and one cell may carry several numbers separated
                ' by commas.
                If grd.Rows(x).Cells(2).Value.ToString.Trim <> "" Then
                    Dim Mob() As String = grd.Rows(x).Cells(2).Value.ToString.Trim.Split(",")
                    ' Only the last grid row's last number is written without a trailing comma, so
                    ' rows "0801,0802" and "0803" give "0801,0802,0803"; entries where Val is 0,
                    ' such as blanks, are skipped.
                    If x = grd.RowCount - 1 Then
                        For y As Int16 = 0 To Mob.Length - 1
                            If Val(Mob(y)) <> 0 Then
                                If y = Mob.Length - 1 Then
                                    If chkNoFormat.Checked Then
                                        ' Right keeps the last MaxChar-1 characters, dropping the
                                        ' leading digit: with MaxChar 11, "08031234567" becomes
                                        ' "8031234567", and prefix "234" gives "2348031234567".
                                        strBuilder.Append(txtZipCode.Text.Trim & Microsoft.VisualBasic.Right(Mob(y), MaxChar - 1))
                                    Else
                                        strBuilder.Append(Mob(y))
                                    End If
                                Else
                                    If chkNoFormat.Checked Then
                                        strBuilder.Append(txtZipCode.Text.Trim & Microsoft.VisualBasic.Right(Mob(y), MaxChar - 1) & ",")
                                    Else
                                        strBuilder.Append(Mob(y) & ",")
                                    End If
                                End If
                            End If
                        Next
                    Else
                        For y As Int16 = 0 To Mob.Length - 1
                            If Val(Mob(y)) <> 0 Then
                                If chkNoFormat.Checked Then
                                    strBuilder.Append(txtZipCode.Text.Trim & Microsoft.VisualBasic.Right(Mob(y), MaxChar - 1) & ",")
                                Else
                                    strBuilder.Append(Mob(y) & ",")
                                End If
                            End If
                        Next
                    End If
                End If
            Next
            If DestinationForm Is Nothing Then
                DestinationForm = New Send_SMS
            End If
            ' Each branch casts DestinationForm to the form type for its send mode, fills that
            ' form's txtmobile, and activates it if already visible or shows it otherwise.
            If _SendToType = CLVar.SendTypeForm.BulkSMS Then
                Dim frm As Send_SMS = CType(DestinationForm, Send_SMS)
                frm.txtmobile.Text = strBuilder.ToString
                If frm.Visible Then
                    frm.Activate()
                Else
                    frm.Show()
                End If
            ElseIf _SendToType = CLVar.SendTypeForm.SingleSMS Then
                Dim frm As Send_Single_SMS = CType(DestinationForm, Send_Single_SMS)
                frm.txtmobile.Text = strBuilder.ToString
                If frm.Visible Then
                    frm.Activate()
                Else
                    frm.Show()
                End If
            ElseIf _SendToType = CLVar.SendTypeForm.ScheduleSMS Then
                Dim frm As Schedule_Message = CType(DestinationForm, Schedule_Message)
                frm.txtmobile.Text = strBuilder.ToString
                If frm.Visible Then
                    frm.Activate()
                Else
                    frm.Show()
                End If
            ElseIf _SendToType = CLVar.SendTypeForm.useModem Then
                Dim frm As SMSViaModem = CType(DestinationForm, SMSViaModem)
                frm.txtmobile.Text = strBuilder.ToString
                If frm.Visible Then
                    frm.Activate()
                Else
                    frm.Show()
                End If
            End If
            ' Reached only when the handoff raised no exception; on error the form stays open for
            ' another attempt.
            Me.Dispose()
        Catch ex As Exception
            ' Errors are logged through CLVar.GrabError with this form's caption before the user
            ' sees a generic message.
            CLVar.GrabError(ex.Message, Me.Text)
            MessageBox.Show("Error occured please try again", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub grd_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grd.MouseDoubleClick
        ' Double-clicking runs the full load path, including both validations and the confirmation
        ' prompt.
        btnLoad_Click(sender, e)
    End Sub
    ''' <summary>
    ''' The prefix and length inputs are shown only while reformatting is switched on.
    ''' </summary>
    Private Sub chkNoFormat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNoFormat.CheckedChanged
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

    Private Sub NorvinixButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NorvinixButton2.Click
        Try
            ' Switches to the address-book import, passing on the target form and send mode so the
            ' result reaches the same destination, then disposes this form.
            Dim frm As New AddressBookIMport
            frm.SendToType = _SendToType
            frm.DestinationForm = DestinationForm
            frm.Show()
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        Try
            grd.ColumnCount = 4
            grd.Columns(0).HeaderText = "SN"
            grd.Columns(1).HeaderText = "Names"
            grd.Columns(2).HeaderText = "Mobile"
            grd.Columns(3).HeaderText = "Category"
            ' Setting RowCount to 1 and then 0 clears old rows so LoadSQLDate can index new rows
            ' from zero.
            grd.RowCount = 1
            grd.RowCount = 0
            SerialNo = 0
            Dim SQL As String = ""

            ' The third selected column is a literal label, so every loaded row gets the category
            ' "Application Users".
            SQL = "select StaffNames,Mobile,'Application Users' from applicationusers where Mobile<>''"

            LoadSQLDate(SQL)

        Catch ex As Exception
            CLVar.GrabError(ex.Message, Me.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Appends one grid row per record returned for the given SQL; a Nothing result or an empty
    ''' first table adds nothing.
    ''' </summary>
    Private Sub LoadSQLDate(ByVal SQL As String)
        Dim DSet As DataSet = CLVar.GenTool.DataSetData(SQL)
        If Not DSet Is Nothing AndAlso DSet.Tables(0).Rows.Count > 0 Then
            For x As Integer = 0 To DSet.Tables(0).Rows.Count - 1
                SerialNo += 1
                ' The grid grows by one row per record, and SerialNo - 1 is that new row's index;
                ' this only lines up because btnView_Click emptied the grid and zeroed SerialNo
                ' first.
                grd.RowCount = SerialNo
                grd.Rows(SerialNo - 1).Cells(0).Value = SerialNo.ToString
                grd.Rows(SerialNo - 1).Cells(1).Value = DSet.Tables(0).Rows(x).Item(0).ToString
                grd.Rows(SerialNo - 1).Cells(2).Value = DSet.Tables(0).Rows(x).Item(1).ToString
                grd.Rows(SerialNo - 1).Cells(3).Value = DSet.Tables(0).Rows(x).Item(2).ToString
            Next
            ' The DataSet is disposed only on the branch where it held rows.
            DSet.Dispose()
        End If
    End Sub
End Class
