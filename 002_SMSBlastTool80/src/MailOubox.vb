''' <summary>
''' Lists outbox mail records from the messagehistory table in a grid and lets the user resend or
''' delete them. The Execute button builds a WHERE suffix in Whc from the status combo, an optional
''' date range and the user's rights. It appends that suffix to SQLM and fills the grid. The three
''' menu handlers then read the selected grid row by cell index. Delete removes the row by sysID and
''' reruns Execute to refresh, while both resend paths copy the row into a new SendBulkMail form;
''' all of them exit while the grid has no columns.
''' </summary>
Public Class MailOubox
    Dim MsgStatus As Boolean = True
    ''' <summary>
    ''' Fills the status combo with each distinct Status value in messagehistory, across all message
    ''' types, so the filter offers statuses that exist in the table.
    ''' </summary>
    Private Sub MailMessageReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cboProvider.CommandText = "Select distinct Status from messagehistory"
        cboProvider.Refresh_SQL(False, "")
    End Sub
    ''' <summary>
    ''' Filter suffix rebuilt on every Execute click; it starts with AND or is empty, because SQLM
    ''' already ends in a WHERE on MsgType.
    ''' </summary>
    Dim Whc As String = ""
    ''' <summary>
    ''' Column order is load-bearing: the menu handlers read cells 1–7 by index (sysID,
    ''' Message, Subject, Recipient, CarbonCopy, BlindCarbonCopy, Priority); the grid writes the
    ''' row number into cell 0. Reordering these columns breaks resend and delete.
    ''' </summary>
    Dim SQLM As String = "select sysID as [SN],sysID,Message,Subject,Recipient,CarbonCopy,BlindCarbonCopy,Priority, dateCreated , timeCreated,Status,transcode  from messagehistory where MsgType='outbox' "
    Private Sub btnExecute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExecute.Click
        Try
            ' The date range is applied only together with a status: if the date box is ticked but
            ' no status is chosen, control falls to the else branch and the dates are ignored.
            ' Users without SystemConfigRight always get an extra UserID clause, so they see only
            ' their own messages.
            If cboProvider.Text <> "" And chkUseD.Checked Then
                If CLVar.SystemConfigRight = True Then
                    ' Quotes are doubled so a value like O'Neil becomes 'O''Neil' inside the SQL
                    ' literal; both date bounds are inclusive.
                    Whc = " AND Status='" & Replace(cboProvider.Text, "'", "''") & "' And dateCreated>='" & Replace(FromDate.Text, "'", "''") & "' And dateCreated<='" & Replace(ToDate.Text, "'", "''") & "'"
                Else
                    Whc = " AND Status='" & Replace(cboProvider.Text, "'", "''") & "' And dateCreated>='" & Replace(FromDate.Text, "'", "''") & "' And dateCreated<='" & Replace(ToDate.Text, "'", "''") & "'  AND  UserID=" & CLVar.UserID.ToString
                End If
            Else
                If cboProvider.Text <> "" Then
                    If CLVar.SystemConfigRight = True Then
                        Whc = " AND Status='" & Replace(cboProvider.Text, "'", "''") & "' "
                    Else
                        Whc = " AND Status='" & Replace(cboProvider.Text, "'", "''") & "'  AND  UserID=" & CLVar.UserID.ToString
                    End If
                Else
                    If CLVar.SystemConfigRight = True Then
                        Whc = ""
                    Else
                        Whc = " AND UserID=" & CLVar.UserID.ToString
                    End If
                End If
            End If
            ' For the two ODBC database types the date and time columns are wrapped in concat() so
            ' they reach the grid as text; the reassignment stays in SQLM for later clicks.
            If (CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 Or CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1) Then
                SQLM = "select sysID as [SN],sysID,Message,Subject,Recipient,CarbonCopy,BlindCarbonCopy,Priority, concat(dateCreated) as dateCreated , concat(timeCreated) as timeCreated,Status,transcode  from messagehistory where MsgType='outbox' "
            End If
            grd.CommandText = SQLM & Whc
            grd.FillGrid()
            If OptFill.Checked = True Then
                grd.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            Else
                grd.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            End If
            ' The title shows the grid's row count, e.g. "Message Display ::: (12 )".
            Me.Text = "Message Display ::: (" & grd.RowCount & " )"
            ' Column 0 holds the grid's row number, so it is hidden rather than removed.
            grd.Columns(0).Visible = False
        Catch ex As Exception
            ' Any failure in building the query or filling the grid shows a generic message and
            ' passes the exception text, tagged with the form title, to CLVar.GrabError.
            MessageBox.Show("Error occured please try again", "Error", MessageBoxButtons.OK)
            CLVar.GrabError(ex.Message, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' After confirmation this only restores the filter controls; the grid keeps its rows until
    ''' Execute is clicked again.
    ''' </summary>
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        If MessageBox.Show("Are you sure you want to reset this form", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            cboProvider.Text = ""
            OptFill.Checked = True
            chkUseD.Checked = False
            ToDate.Text = Format(Now.Date, "yyyy-MM-dd")
            FromDate.Text = Format(Now.Date, "yyyy-MM-dd")
        End If
    End Sub

    Private Sub ResendMsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResendMsg.Click
        Try
            ' No columns means Execute has not filled the grid yet, so there is no row to read.
            If grd.ColumnCount = 0 Then Exit Sub
            If MessageBox.Show("Are you sure you want to resend current message ", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
            Dim SendBulk As New SendBulkMail
            SendBulk.txtBody.Text = grd.Rows(grd.SelectedRow).Cells(2).Value
            SendBulk.txtSubject.Text = grd.Rows(grd.SelectedRow).Cells(3).Value
            SendBulk.txtTo.Text = grd.Rows(grd.SelectedRow).Cells(4).Value
            SendBulk.txtCC.Text = grd.Rows(grd.SelectedRow).Cells(5).Value
            SendBulk.txtBcc.Text = grd.Rows(grd.SelectedRow).Cells(6).Value
            ' Send Mail stores 5 - the list index; a stored 0 was saved with no priority chosen.
            SendBulk.cboPriority.SelectedIndex = If(Val(grd.Rows(grd.SelectedRow).Cells(7).Value) = 0, -1, 5 - Val(grd.Rows(grd.SelectedRow).Cells(7).Value))
            ' Hands the send form a WHERE clause on this row's sysID; Val turns a blank or
            ' non-numeric cell into 0.
            SendBulk.UpdateStatement = " Where sysID=" & Val(grd.Rows(grd.SelectedRow).Cells(1).Value)
            ' Cell 11 is transcode, outside cells 1–7 listed in the SQLM note, so adding a column
            ' before it also shifts this index.
            SendBulk.txtTransCode.Text = grd.Rows(grd.SelectedRow).Cells(11).Value
            SendBulk.txtStatus.Text = "Pending"
            SendBulk.Show()
        Catch ex As Exception
            MessageBox.Show("Error occured please try again", "Error", MessageBoxButtons.OK)
            CLVar.GrabError(ex.Message, Me.Text)
        End Try
    End Sub

    Private Sub DeleteMsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteMsg.Click
        If grd.ColumnCount = 0 Then Exit Sub
        ' The id is read before the confirmation and outside the Try, so an error while reading
        ' the selected row is not caught here.
        Dim sn As String = grd.Rows(grd.SelectedRow).Cells(1).Value
        Try
            If MessageBox.Show("Are you sure you want to delete the current message ", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
            CLVar.GenTool.ExecuteSQL("Delete  from messagehistory where sysID=" & Val(sn))
            MsgBox("Record deleted successfully", MsgBoxStyle.Information, "Ok")
            ' Rerunning Execute refreshes the grid with the current filters, which also updates
            ' the row count in the title.
            btnExecute_Click(sender, e)
        Catch ex As Exception
            MessageBox.Show("Error occured please try again", "Error", MessageBoxButtons.OK)
            CLVar.GrabError(ex.Message, Me.Text)
        End Try
    End Sub

    Private Sub ResendAndDeleteCurrentMsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResendAndDeleteCurrentMsg.Click
        Try
            If grd.ColumnCount = 0 Then Exit Sub
            Dim sn As String = grd.Rows(grd.SelectedRow).Cells(1).Value
            If MessageBox.Show("Are you sure you want to resend the message ", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
            Dim SendBulk As New SendBulkMail
            ' The database row is deleted before the fields are copied; the values still come from
            ' the grid, which is not refreshed here.
            CLVar.GenTool.ExecuteSQL("Delete  from messagehistory where sysID=" & Val(sn))
            SendBulk.txtBody.Text = grd.Rows(grd.SelectedRow).Cells(2).Value
            SendBulk.txtSubject.Text = grd.Rows(grd.SelectedRow).Cells(3).Value
            SendBulk.txtTo.Text = grd.Rows(grd.SelectedRow).Cells(4).Value
            SendBulk.txtCC.Text = grd.Rows(grd.SelectedRow).Cells(5).Value
            SendBulk.txtBcc.Text = grd.Rows(grd.SelectedRow).Cells(6).Value
            ' Same mapping as the plain resend: a stored 3 selects index 2, and a stored 5 selects
            ' index 0. Unlike that path, no UpdateStatement or transcode is passed to the send
            ' form.
            SendBulk.cboPriority.SelectedIndex = If(Val(grd.Rows(grd.SelectedRow).Cells(7).Value) = 0, -1, 5 - Val(grd.Rows(grd.SelectedRow).Cells(7).Value))
            SendBulk.txtStatus.Text = "pending"
            SendBulk.Show()
        Catch ex As Exception
            MessageBox.Show("Error occured Please Try Again", "Error", MessageBoxButtons.OK)
            CLVar.GrabError(ex.Message, Me.Text)
        End Try
    End Sub
End Class
