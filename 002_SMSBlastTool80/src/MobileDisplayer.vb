''' <summary>
''' Finds generated mobile numbers for a chosen carrier and network ID and gathers them into one
''' comma-separated text for copying or bulk sending. Picking a carrier refills the network ID list
''' from GSMProviders. Execute builds a query from the two selections, fills the grid, then
''' goAnother appends column 1 of each grid row to txtBody while a progress form runs. The copy and
''' bulk SMS buttons both work on txtBody, so they only act after Execute has filled it.
''' </summary>
Public Class MobileDisplayer

    Private Sub View_Generated_GSM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cboProvider.Refresh_SQL(False, "")

    End Sub

    Private Sub cboProvider_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboProvider.SelectedIndexChanged
        ' Clearing the old IDs and the text sends btnExecute down the carrier-only branch until a
        ' new network ID is picked.
        CboNetworkID.Items.Clear()
        CboNetworkID.Text = ""
        ' Single quotes are doubled so a carrier name with an apostrophe stays inside the SQL
        ' literal: O'Neil becomes O''Neil.
        CboNetworkID.CommandText = "Select UniqueNetworkID from GSMProviders where Carrier='" & cboProvider.Text.Trim.Replace("'", "''") & "'"
        CboNetworkID.Refresh_SQL(False, "")
    End Sub

    Private Sub goAnother()
        Dim StartTime As SendSMSProcess = New SendSMSProcess

        Try
            StartTime.PleaseWait1.Visible = True
            StartTime.Show()
            StartTime.Text = "Extracting..."
            Dim FindString As String = ""

            For mType As Long = 0 To grd.RowCount() - 1

                ' Only the last row gets no comma. With RowCount 3, rows 0 to 2 give "a,b,c" with
                ' no trailing comma.
                If mType = grd.RowCount() - 1 Then
                    FindString = grd.Rows(mType).Cells(1).Value
                Else
                    FindString = grd.Rows(mType).Cells(1).Value & ","
                End If
                ' The counter gets the row count and a 1-based position, so 3 rows report 1, 2, 3.
                CLVar.GenTool.Docountering(StartTime.Bar1, StartTime.lblCounter, grd.RowCount, mType + 1, "")

                txtBody.AppendText(FindString)

                ' DoEvents lets the progress form repaint and lets its cancel flag be set while
                ' this loop runs.
                Application.DoEvents()
                StartTime.PleaseWait1.LabelName = "Extracting... " & FindString
                ' Answering No clears the flag and continues. Yes exits at once, and txtBody keeps
                ' the numbers appended so far.
                If StartTime.CancelStartedProcess = True Then
                    If MessageBox.Show("Are you sure you want to cancel this process", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                        StartTime.CancelStartedProcess = False
                    Else
                        Exit Sub
                    End If
                End If

            Next
        Catch ex As Exception

            CLVar.GrabError(ex.Message, Me.Text)

        Finally
            ' This runs on completion, cancel or error alike, so the progress form never stays
            ' open.
            StartTime.Dispose()
        End Try


    End Sub


    Private Sub btnExecute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExecute.Click
        Try
            Dim SQLCmd As String = ""

            ' With no carrier, every generated number is listed. With a carrier, rows are joined
            ' on trimmed IDs and narrowed to the network ID when one is chosen.
            If cboProvider.Text = "" Then
                SQLCmd = "Select sysID,GSM as 'GSM Numbers' from generatedmobile "
            ElseIf cboProvider.Text <> "" And CboNetworkID.Text <> "" Then
                SQLCmd = "Select generatedmobile.sysID,GSM as 'Mobile Number' from generatedmobile,GSMProviders where trim(generatedmobile.UniqueID)=trim(GSMProviders.UniqueNetworkID)  " & _
                         "AND trim(generatedmobile.UniqueID)='" & CboNetworkID.Text.Trim.Replace("'", "''") & "' AND GSMProviders.Carrier='" & cboProvider.Text.Trim.Replace("'", "''") & "'"
            Else
                SQLCmd = "Select generatedmobile.sysID,GSM as 'Mobile Number' from generatedmobile,GSMProviders where trim(generatedmobile.UniqueID)=trim(GSMProviders.UniqueNetworkID)  " & _
                         " AND GSMProviders.Carrier='" & cboProvider.Text.Trim.Replace("'", "''") & "'"
            End If

            grd.AutoNumberFirstRows = True
            CLVar.GenTool.CommandText = SQLCmd
            CLVar.GenTool.FillGrid(grd, Nothing, True)
            grd.Columns(0).Visible = False
            txtBody.Clear()
            goAnother()
            ' The count is the number of comma-separated pieces, one per row. An empty txtBody
            ' still splits into one piece, so zero rows shows 1.
            Dim asplit() As String = Split(Me.txtBody.Text, ",")
            Me.Text = "Generated Mobile Report..." & asplit.Length & " Found so far"

        Catch ex As Exception
            ' The exception text is discarded, and any error gets this same message.
            MsgBox("Error occured Please try again", MsgBoxStyle.Information, "Error")
        End Try
    End Sub

    Private Sub NorvinixButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NorvinixButton1.Click
        If txtBody.Text <> "" Then

            Clipboard.Clear()
            Clipboard.SetText(txtBody.Text)
            MessageBox.Show("Mobile numbers selected have been copied to clipboard", "Copied succesfully")

        End If
    End Sub

    Private Sub btnBulkSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBulkSMS.Click

        If txtBody.Text <> "" Then
            If MessageBox.Show("Are you sure you want to blast to the selected mobile numbers", "Choose either Yes or No", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then Exit Sub

            ' Every '+' is removed from the numbers before they go to the send form.
            Send_SMS.txtmobile.Text = txtBody.Text.Replace("+", "")
            Send_SMS.MdiParent = MoreVariables.frmGlobalSMSCenter
            Send_SMS.Show()
            ' Disposing this form closes it once the numbers are handed over.
            Me.Dispose()

        End If

    End Sub
End Class
