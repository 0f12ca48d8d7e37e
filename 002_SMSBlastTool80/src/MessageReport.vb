''' <summary>
''' Searches the draft message table and shows the matching rows in grd, then lets the user delete,
''' resend, edit by batch or export those rows. makeSearch builds the WHERE clause in stages into
''' the shared field Whc, and the bulk delete reuses that same clause. Row actions read the selected
''' row's cells by position, following the select list in SQLM: 1 sysID, 2 GSM, 3 SenderName, 4
''' MessageBody, 7 ReportLocation, 10 portName, 12 GTransCode and 13 msgType. They put the message
''' and number into the fields MessageX and MobileNo before calling SendDecisions, which opens the
''' matching send form and disposes this one. Resend-all copies every grid row into new pending
''' drafts under one transaction code and starts a blast.
''' </summary>
Public Class MessageReport
    ''' <summary>
    ''' sysID appears twice so that column 0 (SN) stays visible while column 1 (sysID) is hidden
    ''' after each fill. The order of this list fixes every cell index used in the handlers below.
    ''' </summary>
    Dim SQLM As String = "Select sysID as SN,sysID,GSM,SenderName,MessageBody,DateSaved ,Status,ReportLocation,TimeSave,SendAttempt,portName,TransCode,GTransCode,msgType from draft "
    ''' <summary>
    ''' Holds the WHERE clause of the most recent search, with a leading space. It stays empty when
    ''' that search had no filter, and DeleteAMsg_Click refuses to run in that case.
    ''' </summary>
    Dim Whc As String = ""
    ''' <summary>
    ''' Shared with SendDecisions, which reads the message text from here rather than from the grid.
    ''' </summary>
    Dim MessageX As String = ""
    ''' <summary>
    ''' Either one number or a comma-joined list of numbers, depending on which handler filled it.
    ''' </summary>
    Dim MobileNo As String = ""
    ''' <summary>
    ''' getMoreQuery reads the criteria by index, from 0 "Equal To" to 6 "Middle Wilcard", so
    ''' reordering these items changes the operator it produces. A SelectedIndex of 2 on cboSmsMode
    ''' makes makeSearch add no portName filter.
    ''' </summary>
    Private Sub MessageDisplay_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        cboCriteria.Items.Clear()
        cboCriteria.Items.Add("Equal To")
        cboCriteria.Items.Add("Not Equal To")
        cboCriteria.Items.Add("Less Than")
        cboCriteria.Items.Add("Greater Than")
        cboCriteria.Items.Add("Left Willcard")
        cboCriteria.Items.Add("Right Wilcard")
        cboCriteria.Items.Add("Middle Wilcard")
        cboProvider.CommandText = "Select distinct Status from draft"
        cboProvider.Refresh_SQL(False, "")
        cboSmsMode.SelectedIndex = 2

    End Sub

    Private Sub btnExecute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExecute.Click
        makeSearch()
    End Sub

    ''' <summary>
    ''' Builds Whc in a fixed order: status and date, then the port-name mode, then the per-user
    ''' limit, then the extra field criterion. It then runs SQLM plus Whc through grd. Any
    ''' exception, for example CDate failing on the text in ToDate, shows a generic message and
    ''' leaves Whc in whatever state it had reached.
    ''' </summary>
    Private Sub makeSearch()
        Try
            ' Cleared first so that a filter from an earlier search is never carried into this
            ' one.
            Whc = ""
            Dim ByQuery As String = ""
            If cboProvider.Text <> "" AndAlso chkUseD.Checked = True Then
                ' The default form uses # date delimiters. Its upper bound is ToDate plus one day,
                ' so a ToDate of day D becomes D+1 at midnight and rows saved at any time on day D
                ' still match.
                Whc = " where Status='" & Replace(cboProvider.Text, "'", "''") & "' AND DateSaved>=#" & FromDate.Text & "# AND  DateSaved<=#" & CDate(ToDate.Text).AddDays(1) & "#"
                If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 OrElse CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Then
                    ' For the ODBC database types, both dates are passed through addbackslash as
                    ' strings, and the upper bound here is ToDate itself, without the added day.
                    Whc = " where Status='" & Replace(cboProvider.Text, "'", "''") & "' AND DateSaved>=" & CLVar.GenTool.addbackslash(FromDate.Text, NorvinixFunctions.DBType.DBString, False) & " AND  DateSaved<=" & CLVar.GenTool.addbackslash(ToDate.Text, NorvinixFunctions.DBType.DBString, False)
                End If
                If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_MSSQL OrElse CLVar._TypeOfDatabase = CLVar.DataBaseTypes.SQL_Server_Compact_Edition Then
                    ' MSSQL and Compact Edition also quote the dates as strings, but keep the
                    ' extra day on the upper bound.
                    Whc = " where Status='" & Replace(cboProvider.Text, "'", "''") & "' AND DateSaved>=" & CLVar.GenTool.addbackslash(FromDate.Text, NorvinixFunctions.DBType.DBString, False) & " AND  DateSaved<=" & CLVar.GenTool.addbackslash(CStr(CDate(ToDate.Text).AddDays(1)), NorvinixFunctions.DBType.DBString, False)
                End If

            ElseIf cboProvider.Text <> "" Then
                ' ByQuery is still empty at this point, so this branch adds only the status
                ' condition.
                Whc = " where Status='" & Replace(cboProvider.Text, "'", "''") & "' " & ByQuery
            ElseIf chkUseD.Checked = True Then
                Whc = " where  DateSaved>=#" & FromDate.Text & "# AND DateSaved<=#" & CDate(ToDate.Text).AddDays(1) & "#"
                If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 OrElse CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Then
                    Whc = " where  DateSaved>=" & CLVar.GenTool.addbackslash(FromDate.Text, NorvinixFunctions.DBType.DBString, False) & " AND DateSaved<=" & CLVar.GenTool.addbackslash(ToDate.Text, NorvinixFunctions.DBType.DBString, False)
                End If
                If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_MSSQL OrElse CLVar._TypeOfDatabase = CLVar.DataBaseTypes.SQL_Server_Compact_Edition Then
                    Whc = " where   DateSaved>=" & CLVar.GenTool.addbackslash(FromDate.Text, NorvinixFunctions.DBType.DBString, False) & " AND DateSaved<=" & CLVar.GenTool.addbackslash(CStr(CDate(ToDate.Text).AddDays(1)), NorvinixFunctions.DBType.DBString, False)
                End If
            End If
            ' Index 0 keeps only rows that have a port name, and index 1 keeps only rows whose
            ' portName is empty. Each branch either opens the WHERE clause or extends it,
            ' depending on whether Whc is still empty.
            If cboSmsMode.SelectedIndex = 0 Then
                If Whc = "" Then
                    Whc = " Where portName<>''"
                Else
                    Whc &= " AND  portName<>''"
                End If
            ElseIf cboSmsMode.SelectedIndex = 1 Then
                If Whc = "" Then
                    Whc = " Where portName=''"
                Else
                    Whc &= " AND  portName=''"
                End If

            End If

            'condition to allow superadminst and admin only in the software
            If CLVar.SystemConfigRight = False Then
                If Whc = "" Then
                    Whc = " Where UserID=" & CLVar.UserID
                Else
                    Whc = Whc & " AND UserID=" & CLVar.UserID
                End If
            End If
            ' The field criterion is added last. It comes back unchanged when that criterion is
            ' incomplete.
            Whc = getMoreQuery(Whc)
            ' For ODBC, DateSaved and TimeSave are wrapped in concat so that they come back as
            ' text. The column positions do not change, and the replacement stays in SQLM for
            ' later searches.
            If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 OrElse CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Then
                SQLM = "Select sysID as SN,sysID,GSM,SenderName,MessageBody,concat(DateSaved) as DateSaved,Status,ReportLocation,concat(TimeSave) as TimeSave,SendAttempt,portName,TransCode,GTransCode,msgType from draft"
            End If
            ' Whc always starts with a space, so joining it to SQLM needs no separator.
            grd.CommandText = SQLM & Whc

            grd.FillGrid()
            If OptFill.Checked = True Then
                grd.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            Else
                grd.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            End If
            ' The title shows the row count of the new result.
            Me.Text = "Message Display ::: (" & grd.RowCount & " )"
            ' Hides the duplicate sysID column. The visible SN column carries the same value.
            grd.Columns(1).Visible = False
        Catch ex As Exception
            MessageBox.Show("Error occured please try again", "Error", MessageBoxButtons.OK)
        End Try
    End Sub

    ''' <summary>
    ''' Returns wh unchanged when the field, criterion or value is empty, or when an exception
    ''' occurs. Otherwise it appends one condition, opening a WHERE clause if wh was empty. Indices
    ''' 0–3 compare against the value quoted by addbackslash. Indices 4–6 build LIKE patterns and
    ''' double any single quote in the value. For example, field "Sender Name", index 4 and value
    ''' "Jo" give SenderName like'Jo%'.
    ''' </summary>
    Private Function getMoreQuery(ByVal wh As String) As String
        Dim Whg As String = wh
        Dim Conn, c As String
        Try
            c = ""
            If cboField.Text = "" OrElse cboCriteria.Text = "" OrElse txtFV.Text = "" Then
                Return Whg

            End If



            Conn = ""
            ' Spaces are removed so that a display name such as "Sender Name" matches the column
            ' name SenderName.
            Conn = Replace(cboField.Text, " ", "")
            If cboCriteria.SelectedIndex = 0 Then
                c = Conn & "=" & CLVar.GenTool.addbackslash(txtFV.Text, NorvinixFunctions.DBType.DBString, False)
            End If
            If cboCriteria.SelectedIndex = 1 Then
                c = Conn & "<>" & CLVar.GenTool.addbackslash(txtFV.Text, NorvinixFunctions.DBType.DBString, False)
            End If
            If cboCriteria.SelectedIndex = 2 Then
                c = Conn & "<" & CLVar.GenTool.addbackslash(txtFV.Text, NorvinixFunctions.DBType.DBString, False)
            End If
            If cboCriteria.SelectedIndex = 3 Then
                c = Conn & ">" & CLVar.GenTool.addbackslash(txtFV.Text, NorvinixFunctions.DBType.DBString, False)
            End If
            If cboCriteria.SelectedIndex = 4 Then
                c = Conn & " like'" & Replace(txtFV.Text, "'", "''") & "%'"
            End If
            If cboCriteria.SelectedIndex = 5 Then
                c = Conn & " like'%" & Replace(txtFV.Text, "'", "''") & "'"
            End If

            If cboCriteria.SelectedIndex = 6 Then
                c = Conn & " like'%" & Replace(txtFV.Text, "'", "''") & "%'"
            End If
            If Whg = "" Then
                Whg = " Where " & c
            Else
                Whg = Whg & " AND " & c
            End If

            Return Whg
        Catch ex As Exception
            Return Whg
        End Try
    End Function

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        ' Only a Yes answer resets the filter controls. Both dates are set to today in yyyy-MM-dd
        ' form.
        If MessageBox.Show("Are you sure you want to reset this form", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            cboProvider.Text = ""
            OptFill.Checked = True
            chkUseD.Checked = False
            ToDate.Text = Format(Now.Date, "yyyy-MM-dd")
            FromDate.Text = Format(Now.Date, "yyyy-MM-dd")
            CLVar.GenTool.ClearControls(Me)
        End If
    End Sub

    ''' <summary>
    ''' Fills MessageX and MobileNo from the selected row before SendDecisions reads them. The
    ''' confirmation shows at most the first 100 characters of the number.
    ''' </summary>
    Private Sub ResendMsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResendMsg.Click
        Try
            If grd.ColumnCount = 0 Then
                Exit Sub
            End If
            MessageX = grd.Rows(grd.SelectedRow).Cells(4).Value.ToString
            MobileNo = grd.Rows(grd.SelectedRow).Cells(2).Value
            If MessageBox.Show("Are you sure you want to resend this message " & vbCrLf & vbCrLf & MessageX & vbCrLf & vbCrLf & _
                               "  To:" & vbCrLf & vbCrLf & Strings.Left(MobileNo, 100) & ".....", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                Exit Sub

            End If

            ' Called with no arguments, so the sender and report location come from the selected
            ' row. SendDecisions disposes this form.
            SendDecisions()
        Catch ex As Exception
            MessageBox.Show("Error occured please try again", "Error", MessageBoxButtons.OK)
        End Try


    End Sub

    ''' <summary>
    ''' Deletes a single row by its sysID from column 1, then reruns the search to refresh the grid.
    ''' </summary>
    Private Sub DeleteMsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteMsg.Click
        Try
            If grd.ColumnCount = 0 Then
                Exit Sub
            End If
            ' This local MessageX shadows the field, so the shared message text is not changed by
            ' a delete.
            Dim MessageX As String = grd.Rows(grd.SelectedRow).Cells(4).Value.ToString
            Dim SN As String = grd.Rows(grd.SelectedRow).Cells(1).Value
            If MessageBox.Show("Are you sure you want to delete this message " & vbCrLf & vbCrLf & MessageX, "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                Exit Sub
            End If

            CLVar.GenTool.ExecuteSQL("Delete  from draft where sysID=" & CLVar.GenTool.addbackslash(SN, NorvinixFunctions.DBType.DBString, False))
            MsgBox("Record delete successfully", vbInformation + vbOKOnly, "Ok")
            btnExecute_Click(sender, e)

        Catch ex As Exception
            MessageBox.Show("Error Occured please try again", "Error", MessageBoxButtons.OK)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes every draft row matched by the last search's Whc. That clause was built when the
    ''' search ran, so filter controls edited since then have no effect until the search runs again.
    ''' The count in the prompt is the current grid row count.
    ''' </summary>
    Private Sub DeleteAMsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteAMsg.Click
        Try
            If grd.ColumnCount = 0 Then
                Exit Sub
            End If
            If Whc = "" Then
                MessageBox.Show("You have not queried for records", "No Query")
                Exit Sub
            End If


            If MessageBox.Show("Are you sure you want to delete " & grd.RowCount & " record(s)", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                Exit Sub
            End If

            CLVar.GenTool.ExecuteSQL("Delete  from draft " & Whc)
            MessageBox.Show("Record deleted successfully", "Success")
            btnExecute_Click(sender, e)
        Catch ex As Exception
            MessageBox.Show("Error Occured please try again", "Error", MessageBoxButtons.OK)
        End Try
    End Sub

    ''' <summary>
    ''' Captures the row's sysID before calling SendDecisions, because that call disposes this form
    ''' and its grid. The captured key is then used to delete the original row.
    ''' </summary>
    Private Sub ResendAndDeleteCurrentMessageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResendAndDeleteCurrentMessageToolStripMenuItem.Click
        Try
            If grd.ColumnCount = 0 Then
                Exit Sub
            End If
            MessageX = grd.Rows(grd.SelectedRow).Cells(4).Value.ToString
            MobileNo = grd.Rows(grd.SelectedRow).Cells(2).Value
            If MessageBox.Show("Are you sure you want to resend this message " & vbCrLf & vbCrLf & MessageX & vbCrLf & vbCrLf & _
                               "  To:" & vbCrLf & vbCrLf & Strings.Left(MobileNo, 100) & ".....", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                Exit Sub

            End If
            Dim SN As String = grd.Rows(grd.SelectedRow).Cells(1).Value
            SendDecisions()
            CLVar.GenTool.ExecuteSQL("Delete  from draft where sysID=" & CLVar.GenTool.addbackslash(SN, NorvinixFunctions.DBType.DBString, False))
        Catch ex As Exception
            MessageBox.Show("Error occured please try again", "Error", MessageBoxButtons.OK)
        End Try

    End Sub

    ''' <summary>
    ''' Chooses the target form by comparing ReportLocation with the exact strings "single", "bulk",
    ''' "Schedule", "modem" and "rechargecard". Each target gets MobileNo, MessageX and the sender,
    ''' and is made an MDI child of frmGlobalSMSCenter. A value that matches none of these opens
    ''' nothing, but this form is still disposed. Exceptions are rethrown, and the calling handler
    ''' shows the generic message.
    ''' </summary>
    Private Sub SendDecisions(Optional ByVal xsenders As String = "", Optional ByVal xreportloc As String = "")
        Try
            Dim SenderText As String = ""
            Dim ReportLocX As String = ""
            ' Callers that work on a whole batch pass the sender and report location in, which
            ' skips reading them from the selected row.
            If xsenders = "" Then

                SenderText = grd.Rows(grd.SelectedRow).Cells(3).Value
            Else
                SenderText = xsenders
            End If


            If xreportloc = "" Then

                ReportLocX = grd.Rows(grd.SelectedRow).Cells(7).Value
            Else
                ReportLocX = xreportloc
            End If
            If ReportLocX = "single" Then
                Send_Single_SMS.txtmobile.Text = MobileNo
                Send_Single_SMS.txtmsg.Text = MessageX
                ' CLVar.SendersName is set in the single, bulk and Schedule branches. The modem
                ' branch puts the sender into txtSimNumber instead.
                CLVar.SendersName = SenderText
                Send_Single_SMS.txtName.Text = SenderText
                Send_Single_SMS.MdiParent = MoreVariables.frmGlobalSMSCenter
                Send_Single_SMS.Show()
            ElseIf ReportLocX = "bulk" Then
                Send_SMS.txtmobile.Text = MobileNo
                Send_SMS.txtmsg.Text = MessageX
                CLVar.SendersName = SenderText
                Send_SMS.txtName.Text = SenderText
                Send_SMS.MdiParent = MoreVariables.frmGlobalSMSCenter
                Send_SMS.Show()
            ElseIf ReportLocX = "Schedule" Then
                Schedule_Message.txtmobile.Text = MobileNo
                Schedule_Message.txtmsg.Text = MessageX
                CLVar.SendersName = SenderText
                Schedule_Message.txtName.Text = SenderText
                Schedule_Message.MdiParent = MoreVariables.frmGlobalSMSCenter
                Schedule_Message.Show()
            ElseIf ReportLocX = "modem" Then
                SMSViaModem.txtmobile.Text = MobileNo
                SMSViaModem.txtmsg.Text = MessageX
                SMSViaModem.txtSimNumber.Text = SenderText
                ' The port always comes from column 10 of the selected row, even when the caller
                ' passed its own sender and location.
                SMSViaModem.cboPortname.Text = grd.Rows(grd.SelectedRow).Cells(10).Value
                SMSViaModem.MdiParent = MoreVariables.frmGlobalSMSCenter
                SMSViaModem.Show()

            ElseIf ReportLocX = "rechargecard" Then
                ' Parses the amount, unit and email from the message text. The text is split on
                ' every "to", including inside words, and only the first two pieces are used.
                ' Example: "Enter 500 to a b c d e" gives amt " 500 " (not trimmed here), BB {"",
                ' "a", "b", "c", "d", "e"}, unit "d" and email "c". A message with fewer words
                ' raises an index error, which is rethrown.
                Dim AA As String()
                AA = Split(MessageX, "to")
                Dim amt As String = Replace(AA(0), "Enter", "")
                Dim BB() As String = Split(AA(1))
                Dim unit As String = BB(4)
                Dim email As String = Replace(BB(3), "N", "")
                ' Only row 0 of the recharge form's grid is filled.
                Send_Recharge_Card.grd.Rows(0).Cells(0).Value = MobileNo
                Send_Recharge_Card.grd.Rows(0).Cells(1).Value = amt
                Send_Recharge_Card.grd.Rows(0).Cells(2).Value = unit
                Send_Recharge_Card.grd.Rows(0).Cells(3).Value = email
                Send_Recharge_Card.MdiParent = MoreVariables.frmGlobalSMSCenter
                Send_Recharge_Card.Show()
            End If

            ' Runs after every branch, so this form closes once the hand-off is done.
            Me.Dispose()
        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Needs a grid with rows and a status filter other than empty, Draft or Waiting Approval. The
    ''' first loop joins all numbers to count recipients and checks the quota. The second loop saves
    ''' each row as a new pending draft under one shared TransCodeX, then starts the blast. The
    ''' progress form st is disposed on every early exit and on error.
    ''' </summary>
    Private Sub ResendAllMsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResendAllMsg.Click
        Dim st As New SendSMSProcess
        Try
            Dim N As Long
            Dim G As String

            If grd.ColumnCount = 0 Or grd.RowCount = 0 Then
                Exit Sub
            End If
            If cboProvider.Text = "Draft" OrElse cboProvider.Text = "Waiting Approval" OrElse cboProvider.Text = "" Then
                MessageBox.Show("Draft,Waiting Approval or Empty message status is not allowed!", "Selection was not proper")
                Exit Sub
            End If

            ' Also requires a non-empty sysID in the first row before anything is sent.
            If grd.RowCount > 0 And grd.Rows(0).Cells(1).Value.ToString <> "" Then
                If MessageBox.Show("Are You Sure You Want To Resend " & grd.RowCount & " Message(s)", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    Dim Provider As String = ""
                    Dim SenderName As String = ""
                    Dim ReportLoc As String = ""
                    Dim SmsMode As String = ""
                    MobileNo = ""
                    st.Show()
                    For N = 0 To grd.RowCount - 1
                        Me.Text = "Extracting mobile numbers please wait...."
                        CLVar.GenTool.Docountering(st.Bar1, st.lblCounter, grd.RowCount, CInt(N), "")
                        ' Only the first pass sets the sender, report location and mode, and it
                        ' takes them from the selected row rather than row N. The second loop
                        ' overwrites them per row. MessageX here comes from row 0.
                        If MobileNo = "" Then
                            MobileNo = grd.Rows(CInt(N)).Cells(2).Value
                            SenderName = grd.Rows(grd.SelectedRow).Cells(3).Value
                            MessageX = grd.Rows(CInt(N)).Cells(4).Value
                            ReportLoc = grd.Rows(grd.SelectedRow).Cells(7).Value
                            SmsMode = grd.Rows(grd.SelectedRow).Cells(13).Value

                        Else
                            MobileNo = MobileNo & "," & grd.Rows(CInt(N)).Cells(2).Value
                        End If
                        Application.DoEvents()
                    Next
                    ' Each grid row contributes one element to this array, plus any extra elements
                    ' created by commas inside a number.
                    Dim AllMNo As String() = MobileNo.Split(","c)
                    Dim multiple As Short = CLVar.GenTool.getWholeWord(MessageX)
                    multiple = IIf(multiple = 0, 1, multiple)
                    ' The charge is recipients multiplied by the value getWholeWord returns for
                    ' the first row's message, with 0 treated as 1. For example, 40 rows and a
                    ' value of 3 give 120.
                    CLVar.DeductSentSMS = AllMNo.Length * multiple
                    If CLVar.SystemConfigRight = False Then
                        ' The user passes only when QtySms is strictly greater than the charge. If
                        ' no such row exists, nothing is saved or sent.
                        Dim sql As String = ("Select QtySms from applicationusers where QtySms>" & CLVar.DeductSentSMS.ToString & " and sysID=" & CLVar.UserID.ToString)
                        If CLVar.GenTool.HasRows(sql) = False Then
                            st.Dispose()
                            MessageBox.Show("You have exceeded the privilege given to you.", "SMS exhausted", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Exit Sub
                        Else
                            CLVar.GenTool.ExecuteSQL("Update applicationusers set QtySent=QtySent-" & CLVar.DeductSentSMS.ToString & " where sysID=" & CLVar.UserID.ToString)
                        End If

                    End If

                    st.Dispose()
                    ' One transaction code is generated for the whole batch. StartSMSBlast later
                    ' uses it to pick up exactly the drafts saved in the next loop.
                    Dim TransCodeX As String = CLVar.GenTool.GenerateUniqueCode() & CLVar.GenTool.GenerateUniqueCode() & CLVar.GenTool.GenerateRNDCode(True, True) & CLVar.GenTool.GenerateRNDCode(True, True)
                    For N = 0 To grd.RowCount - 1
                        Me.Text = "Generating message blast please wait...."
                        CLVar.GenTool.Docountering(st.Bar1, st.lblCounter, grd.RowCount, CInt(N), "")
                        Dim RandomCode As String
                        ' Each copied draft gets its own random code, while all of them share
                        ' TransCodeX.
                        RandomCode = CLVar.GenTool.GenerateUniqueCode() & CLVar.GenTool.GenerateRNDCode(True, True) & CLVar.GenTool.GenerateUniqueCode() & CLVar.GenTool.GenerateRNDCode(True, True)
                        MobileNo = grd.Rows(CInt(N)).Cells(2).Value
                        SenderName = grd.Rows(CInt(N)).Cells(3).Value
                        MessageX = grd.Rows(CInt(N)).Cells(4).Value
                        ReportLoc = grd.Rows(CInt(N)).Cells(7).Value
                        SmsMode = grd.Rows(CInt(N)).Cells(13).Value
                        G = grd.Rows(CInt(N)).Cells(6).Value
                        ' Every row is saved again as "pending", and its previous status G is
                        ' passed along as well.
                        CLVar.GenTool.GoSaveDraftMsg(MessageX, MobileNo, SenderName, "pending", RandomCode, "", G, TransCodeX, ReportLoc)
                        ' Only originals whose status was pending or fail are removed. Rows with
                        ' any other status keep their original record next to the new copy.
                        If G = "pending" OrElse G = "fail" Then
                            CLVar.GenTool.ExecuteSQL("Delete from draft where sysID=" & CLVar.GenTool.addbackslash(CStr(grd.Rows(CInt(N)).Cells(1).Value), NorvinixFunctions.DBType.DBString, False))
                        End If

                        Application.DoEvents()
                    Next
                    MessageBox.Show(grd.RowCount & " messsage(s) are/is ready, click OK to resend the message(s)", "progress")

                    CLVar.GenTool.StartSMSBlast(TransCodeX, True)
                    Me.Dispose()

                End If
            End If
        Catch ex As Exception
            st.Dispose()
            MessageBox.Show("Error occured please try again", "Error", MessageBoxButtons.OK)
        End Try
    End Sub

    Private Sub mnuexport2Excel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuexport2Excel.Click
        CLVar.GenTool.ExportToExcel(grd, False)
    End Sub

    ''' <summary>
    ''' Loads every draft sharing the selected row's GTransCode from column 12. The first row's
    ''' ReportLocation decides the mode for the whole batch. For rechargecard, the recharge grid
    ''' gets one trimmed, parsed row per record. Otherwise the numbers are joined with commas and
    ''' passed to SendDecisions together with the selected row's message text.
    ''' </summary>
    Private Sub mnuEditBybatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditBybatch.Click
        Try
            If grd.ColumnCount = 0 Then
                Exit Sub
            End If
            Dim rowTransCode As String = grd.Rows(grd.SelectedRow).Cells(12).Value.ToString
            MessageX = grd.Rows(grd.SelectedRow).Cells(4).Value.ToString

            Dim SQLs As String = "Select GSM,SenderName,ReportLocation,MessageBody from draft where GTransCode=" & CLVar.GenTool.addbackslash(rowTransCode, NorvinixFunctions.DBType.DBString, False)
            Dim ds As DataSet
            Dim N As Long
            ds = CLVar.GenTool.DataSetData(SQLs)
            MobileNo = ""
            ' A missing DataSet or an empty table reports the batch as not found and opens
            ' nothing.
            If ds IsNot Nothing AndAlso ds.Tables(0).Rows.Count > 0 Then
                Dim ReportLoc As String = ds.Tables(0).Rows(0).Item(2)
                For N = 0 To ds.Tables(0).Rows.Count - 1
                    If ReportLoc = "rechargecard" Then
                        ' The recharge grid is sized to the batch once, before the first row is
                        ' written, so that Rows(N) exists for every record.
                        If N = 0 Then
                            Send_Recharge_Card.grd.RowCount = ds.Tables(0).Rows.Count
                        End If
                        ' In this branch MessageX is overwritten per record. In the other branch
                        ' it keeps the selected row's text set above.
                        MessageX = IIf(ds.Tables(0).Rows(N).IsNull(3), "", ds.Tables(0).Rows(N).Item(3))
                        Dim AA As String()
                        AA = Split(MessageX, "to")
                        Dim amt As String = Trim(Replace(AA(0), "Enter", ""))
                        Dim BB() As String = Split(AA(1))
                        Dim unit As String = Trim(BB(4))
                        Dim email As String = Trim(Replace(BB(3), "N", ""))
                        MobileNo = Trim(IIf(ds.Tables(0).Rows(N).IsNull(0), "", ds.Tables(0).Rows(N).Item(0)))


                        Send_Recharge_Card.grd.Rows(N).Cells(0).Value = MobileNo
                        Send_Recharge_Card.grd.Rows(N).Cells(1).Value = amt
                        Send_Recharge_Card.grd.Rows(N).Cells(2).Value = unit
                        Send_Recharge_Card.grd.Rows(N).Cells(3).Value = email
                    Else
                        If MobileNo = "" Then
                            MobileNo = IIf(ds.Tables(0).Rows(N).IsNull(0), "", ds.Tables(0).Rows(N).Item(0))
                        Else
                            MobileNo = MobileNo & "," & IIf(ds.Tables(0).Rows(N).IsNull(0), "", ds.Tables(0).Rows(N).Item(0))
                        End If

                    End If


                    Application.DoEvents()
                Next

                If ReportLoc = "rechargecard" Then
                    Send_Recharge_Card.MdiParent = MoreVariables.frmGlobalSMSCenter
                    Send_Recharge_Card.Show()
                    Me.Dispose()
                Else
                    ' Passes the first record's sender and report location so that SendDecisions
                    ' does not read them from the selected row.
                    SendDecisions(ds.Tables(0).Rows(0).Item(1), ds.Tables(0).Rows(0).Item(2))
                End If

            Else
                MessageBox.Show("Record for the batch selected was not found", "Invalid batch")

            End If
        Catch ex As Exception
            MessageBox.Show("Error occured please try again", "Error", MessageBoxButtons.OK)
        End Try


    End Sub

    ''' <summary>
    ''' An empty grid does nothing. Otherwise every draft row with the selected GTransCode is
    ''' deleted after confirmation. A success refills the grid with its last CommandText, and a
    ''' False result reports failure.
    ''' </summary>
    Private Sub mnuDeleteCurrentBatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDeleteCurrentBatch.Click
        If grd.ColumnCount = 0 Then

        Else
            Dim rowTransCode As String = grd.Rows(grd.SelectedRow).Cells(12).Value.ToString
            If MessageBox.Show("Are you sure you want to DELETE the current batch of message with transaction code " & rowTransCode, "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                Exit Sub
            End If
            Dim SQL As String = "Delete from draft where GTransCode=" & CLVar.GenTool.addbackslash(rowTransCode, NorvinixFunctions.DBType.DBString, False)
            If CLVar.GenTool.ExecuteDatabase(SQL, False) = True Then
                MessageBox.Show("Batch was deleted successfully", "Success")
                grd.FillGrid()
            Else
                MessageBox.Show("Delete failed", "Failure")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reruns the whole search on every key release, so the grid follows the typed value as it
    ''' changes.
    ''' </summary>
    Private Sub txtFV_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFV.KeyUp
        Try
            makeSearch()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only Compact Edition changes the list. For GSM, the first four criteria become blank
    ''' entries, so indices 4–6 still line up with getMoreQuery's wildcard cases. Picking a blank
    ''' entry leaves cboCriteria.Text empty, so getMoreQuery adds no condition.
    ''' </summary>
    Private Sub cboField_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboField.SelectedIndexChanged

        If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.SQL_Server_Compact_Edition Then
            If cboField.Text = "GSM" Then
                cboCriteria.Items.Clear()

                cboCriteria.Items.Add("")
                cboCriteria.Items.Add("")
                cboCriteria.Items.Add("")
                cboCriteria.Items.Add("")
                cboCriteria.Items.Add("Left Willcard)")
                cboCriteria.Items.Add("Right Wilcard")
                cboCriteria.Items.Add("Middle Wilcard")
            Else
                cboCriteria.Items.Clear()

                cboCriteria.Items.Add("Equal To")
                cboCriteria.Items.Add("Not Equal To")
                cboCriteria.Items.Add("Less Than")
                cboCriteria.Items.Add("Greater Than")
                cboCriteria.Items.Add("Left Willcard")
                cboCriteria.Items.Add("Right Wilcard")
                cboCriteria.Items.Add("Middle Wilcard")
            End If

        End If

    End Sub
End Class
