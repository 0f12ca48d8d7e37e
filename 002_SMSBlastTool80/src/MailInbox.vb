' Lists inbox messages from messagehistory in a grid, optionally limited to a date range, and lets
' the user resend, delete, resend-and-delete or open the selected message. Execute joins the fixed
' query in SQLM with the class-level filter in Whc and refills the grid, and the delete paths call
' it again to refresh. Every action reads the selected row by cell position, so the column order
' of SQLM is a contract the handlers depend on. Double-clicking opens Read_Mail and uses
' getMailAttachments to write the message's attachments to the temp folder and fill that form's
' file lists.
Imports System.IO

Public Class MailInbox
    ''' <summary>
    ''' Cell indexes used below follow this order: 0 SN, 1 sysID, 2 Message, 3 Subject, 4
    ''' SenderEmail, 5 CarbonCopy, 6 BlindCarbonCopy, 7 DateSent, 8 TimeSent, 9 TransCode. The query
    ''' already ends in a WHERE clause, so any filter appended to it must start with AND.
    ''' </summary>
    Dim SQLM As String = "Select sysID  as [SN]," + _
                                   "sysID,Message,Subject,Recipient as SenderEmail,CarbonCopy,BlindCarbonCopy,dateCreated as DateSent ,timeCreated as TimeSent,TransCode from messagehistory where MsgType='inbox'"

    ''' <summary>
    ''' Holds the optional date condition appended to SQLM; it is rebuilt on every Execute, so it
    ''' never carries over a stale range.
    ''' </summary>
    Dim Whc As String = ""
    Private Sub btnExecute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExecute.Click
        If chkUseD.Checked = True Then
            ' Both ends are inclusive and the dates are sent as quoted text, with single quotes
            ' doubled so a stray quote in a date box cannot end the literal early.
            Whc = " AND dateCreated>='" + Replace(FromDate.Text, "'", "''") + "' And dateCreated<='" + Replace(ToDate.Text, "'", "''") + "'"
        Else
            Whc = ""
        End If

        ' The command is rebuilt from SQLM each time, so unchecking the date option returns the
        ' full inbox on the next run.
        grd.CommandText = SQLM + Whc
        grd.FillGrid()
        If OptFill.Checked = True Then
            grd.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        Else
            grd.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
        End If
        ' The title shows the row count of the fresh fill, which lets delete refreshes update it
        ' too.
        Me.Text = "Message Display ::: (" & grd.RowCount & " )"
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        Dim msgBxResult As DialogResult = MessageBox.Show("Are you sure you want to reset this form", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If msgBxResult = Windows.Forms.DialogResult.Yes Then
            ' Reset only restores the controls to today's date and Fill mode; the grid keeps its
            ' old rows until Execute is pressed again.
            OptFill.Checked = True
            chkUseD.Checked = False
            ToDate.Text = Format(Now.Date, "yyyy-MM-dd")
            FromDate.Text = Format(Now.Date, "yyyy-MM-dd")
        End If
    End Sub

    Private Sub ResendMsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResendMsg.Click

        Try
            ' A grid with no columns has never been filled, so there is no selected row to read
            ' and the handler stops here.
            If grd.ColumnCount = 0 Then Exit Sub
            If MessageBox.Show("Are you sure you want to resend current message ", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
            Dim SMSBulk As New SendBulkMail
            SMSBulk.txtBody.Text = grd.Rows(grd.SelectedRow).Cells(2).Value
            SMSBulk.txtSubject.Text = grd.Rows(grd.SelectedRow).Cells(3).Value
            SMSBulk.txtTo.Text = grd.Rows(grd.SelectedRow).Cells(4).Value
            SMSBulk.txtCC.Text = grd.Rows(grd.SelectedRow).Cells(5).Value
            SMSBulk.txtBcc.Text = grd.Rows(grd.SelectedRow).Cells(6).Value
            ' The resend form starts with priority index 3 and status Pending, and opens as an MDI
            ' child of the main window.
            SMSBulk.cboPriority.SelectedIndex = 3
            SMSBulk.txtStatus.Text = "Pending"
            SMSBulk.MdiParent = frmGlobalSMSCenter
            SMSBulk.Show()
        Catch ex As Exception
            MessageBox.Show("Error occured please try again", "Error", MessageBoxButtons.OK)
            GrabError(ex.Message, Me.Text)
        End Try

    End Sub

    Private Sub DeleteMsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteMsg.Click
        If grd.ColumnCount = 0 Then
            Exit Sub
        End If
        Try
            If MessageBox.Show("Are you sure you want to delete the current message ", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            ' TransCode in cell 9 keys both tables; attachment rows in messagefiles are removed
            ' before the messagehistory row.
            Dim delmsg As String = grd.Rows(grd.SelectedRow).Cells(9).Value
            GenTool.ExecuteSQL("delete from messagefiles where TransCode=" & GenTool.addbackslash(delmsg, NorvinixFunctions.DBType.DBString, False))
            GenTool.ExecuteSQL("Delete  from messagehistory where TransCode=" & GenTool.addbackslash(delmsg, NorvinixFunctions.DBType.DBString, False))
            MsgBox("Record deleted successfully", MsgBoxStyle.Information, "Ok")
            ' Re-running Execute with the same filter refills the grid and updates the row count
            ' in the title.
            btnExecute_Click(sender, e)
        Catch ex As Exception
            MessageBox.Show("Error occured please try again", "Error", MessageBoxButtons.OK)
            GrabError(ex.Message, Me.Text)
        End Try
    End Sub

    Private Sub ResendAndDeleteCurrentMsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResendAndDeleteCurrentMsg.Click
        Try
            If grd.ColumnCount = 0 Then Exit Sub
            If MessageBox.Show("Are you sure you want to resend the message ", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
            Dim SMSBulk As New SendBulkMail
            Dim delmsg As String = grd.Rows(grd.SelectedRow).Cells(9).Value
            ' The grid is not refilled here, so the selected row still supplies the values copied
            ' below even though the message is already deleted from the database.
            GenTool.ExecuteSQL("delete from messagefiles where TransCode=" & GenTool.addbackslash(delmsg, NorvinixFunctions.DBType.DBString, False))
            GenTool.ExecuteSQL("Delete  from messagehistory where TransCode=" & GenTool.addbackslash(delmsg, NorvinixFunctions.DBType.DBString, False))
            SMSBulk.txtBody.Text = grd.Rows(grd.SelectedRow).Cells(2).Value
            SMSBulk.txtSubject.Text = grd.Rows(grd.SelectedRow).Cells(3).Value
            SMSBulk.txtTo.Text = grd.Rows(grd.SelectedRow).Cells(4).Value
            SMSBulk.txtCC.Text = grd.Rows(grd.SelectedRow).Cells(5).Value
            SMSBulk.txtBcc.Text = grd.Rows(grd.SelectedRow).Cells(6).Value
            SMSBulk.cboPriority.SelectedIndex = 3
            SMSBulk.txtStatus.Text = "Pending"
            SMSBulk.MdiParent = frmGlobalSMSCenter
            SMSBulk.Show()
        Catch ex As Exception
            MessageBox.Show("Error occured Please Try Again", "Error", MessageBoxButtons.OK)
            GrabError(ex.Message, Me.Text)
        End Try

    End Sub
    Private Sub grd_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grd.MouseDoubleClick
        Try
            If grd.ColumnCount = 0 Then Exit Sub
            Dim ReplyMsg As New Read_Mail()
            ReplyMsg.txtBody.Text = grd.Rows(grd.SelectedRow).Cells(2).Value
            ReplyMsg.txtSubject.Text = grd.Rows(grd.SelectedRow).Cells(3).Value
            ReplyMsg.txtTo.Text = grd.Rows(grd.SelectedRow).Cells(4).Value
            ReplyMsg.txtDate.Text = grd.Rows(grd.SelectedRow).Cells(7).Value
            ReplyMsg.txtTime.Text = grd.Rows(grd.SelectedRow).Cells(8).Value
            ' Read_Mail's two fields are passed ByRef, so getMailAttachments fills them in place.
            getMailAttachments(grd.Rows(grd.SelectedRow).Cells(9).Value, ReplyMsg.MailSysFileNames, ReplyMsg.MailFileNames)
            ReplyMsg.MdiParent = frmGlobalSMSCenter
            ReplyMsg.Show()
        Catch ex As Exception
            MessageBox.Show("Error occured please try again", "Error", MessageBoxButtons.OK)
            GrabError(ex.Message, Me.Text)
        End Try

    End Sub
    ''' <summary>
    ''' Builds two comma-joined lists kept in the same order: full temp paths and the original file
    ''' names. If the fields already hold text, new entries are appended after a comma. Example: two
    ''' rows with fileTranscode A and B and extensions .pdf and .txt give paths
    ''' folder+A.pdf,folder+B.txt.
    ''' </summary>
    Sub getMailAttachments(ByVal transcode As String, ByRef MailCompletePath As String, ByRef MailFileNames As String)
        Try
            Dim WareHouse As DataSet = GenTool.DataSetData("select Attachment,extensionName,fileTranscode,realFileName from messagefiles where TransCode='" & Replace(transcode, "'", "''") & "'")
            ' The temp folder is created on demand so writing the first attachment has a target.
            If Not Directory.Exists(GlobalTempFolderPath) Then _
                  Directory.CreateDirectory(GlobalTempFolderPath)
            Dim CombineFile As String = ""
            If Not WareHouse Is Nothing AndAlso WareHouse.Tables(0).Rows.Count > 0 Then
                For i As Integer = 0 To WareHouse.Tables(0).Rows.Count - 1
                    With WareHouse.Tables(0).Rows(i)
                        ' The path is built by plain concatenation, so GlobalTempFolderPath must
                        ' already end with a separator.
                        CombineFile = GlobalTempFolderPath & Trim(.Item(2)) & Trim(.Item(1))
                        ' GenTool.Base64Decode receives the target path and the Attachment column
                        ' for this row.
                        GenTool.Base64Decode(CombineFile, .Item(0))
                        If MailCompletePath = "" Then
                            MailCompletePath = CombineFile
                            MailFileNames = Trim(.Item(3))
                        Else
                            MailCompletePath = MailCompletePath & "," & CombineFile
                            MailFileNames = MailFileNames & "," & Trim(.Item(3))
                        End If
                    End With
                    ' DoEvents lets the window repaint between attachments when a message has many
                    ' files.
                    Application.DoEvents()
                Next
            End If
            WareHouse.Dispose()
        Catch ex As Exception
            ' Failures are shown to the user and passed to GrabError along with the form's title.
            MessageBox.Show("Error occured please try again", "Error", MessageBoxButtons.OK)
            GrabError(ex.Message, Me.Text)
        End Try
    End Sub
End Class
