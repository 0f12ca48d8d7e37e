''' <summary>
''' Lets the user collect files into a checklist and upload the ticked ones to a LAN FTP folder for
''' client machines. Browse adds the chosen paths to the list. Upload checks that something is
''' ticked, that FTPLANAddress is set, and that the user confirms. It then sends each ticked file to
''' FTPLANAddress\clientfiles using the FTPLAN credentials, writing one success or fail line per
''' file to clientuploadlog.log, while a SendSMSProcess window shows progress.
''' </summary>
Public Class ClientFileUploadWindow
    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Try
            Dim tmpString As String = gentool.getAnyFile("*.*|*.*", False, True)
            ' The picker's result is treated as a comma-separated list, and each piece becomes one
            ' list entry.
            Dim selectedFiles As String() = tmpString.Split(","c)
            ' Items are appended on each browse without clearing; a file already listed is not
            ' added again.
            For Each selFile As String In selectedFiles
                If Not Me.cchkSelFiles.Items.Contains(selFile) Then
                    Me.cchkSelFiles.Items.Add(selFile)
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnUploadNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUploadNow.Click
        ' The count is used only to reject an empty selection and to word the confirmation prompt.
        Dim count As Integer = 0
        For i As Integer = 0 To cchkSelFiles.Items.Count - 1
            If cchkSelFiles.GetItemChecked(i) Then
                count += 1
            End If
        Next
        If count = 0 Then
            MessageBox.Show("You have not ticked file(s) you want to upload for client machines", "Please tick chioced file(s)")
            Exit Sub
        End If

        If FTPLANAddress = "" Then
            MessageBox.Show("You have not set up your ftp path", "You must set up LAN FTP Address first")
            Exit Sub
        End If
        If MessageBox.Show("Are you sure you want to upload " + count.ToString + " file(s) ready for client machine to download", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            Exit Sub
        End If
        'Actual execution starts here
        'Delete former log file
        Try
            ' Removing the old log keeps only this run's results, and any delete error is ignored.
            System.IO.File.Delete(Application.StartupPath + "/clientuploadlog.log")
        Catch ex As Exception

        End Try
        'Create new
        Dim proc As SendSMSProcess = New SendSMSProcess()
        Try
            proc.Show()
            For ctr As Integer = 0 To cchkSelFiles.Items.Count - 1
                ' Progress advances for every list item, ticked or not; with 4 items the maximum
                ' is 3 and ctr runs from 0 to 3.
                gentool.Docountering(proc.Bar1, proc.lblCounter, cchkSelFiles.Items.Count - 1, ctr, "")
                If cchkSelFiles.GetItemChecked(ctr) Then
                    Dim filetosend As String = CStr(cchkSelFiles.Items(ctr))
                    ' Only the file name is kept, so two ticked files with the same name from
                    ' different folders get the same target path.
                    Dim FilePushedTarget As String = FTPLANAddress + "\clientfiles\" + System.IO.Path.GetFileName(filetosend)
                    If gentoolWebClient.UploadFileFTP(filetosend, FilePushedTarget, FTPLANUsername, FTPLANPassword) Then
                        gentool.SaveInitialError(System.IO.Path.GetFileName(filetosend) + " --- success @ " + Now().ToString, "clientuploadlog.log")
                    Else
                        gentool.SaveInitialError(System.IO.Path.GetFileName(filetosend) + " --- fail @ " + Now().ToString, "clientuploadlog.log")
                    End If
                End If
                ' Pumping messages between files keeps the progress window repainting during the
                ' blocking uploads.
                Application.DoEvents()
            Next
            ' This prompt appears even if some uploads failed, because per-file outcomes are
            ' recorded only in the log.
            If MessageBox.Show("Successfully executed!, do you want to view log file", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                Exit Sub
            End If
            gentool.OpenUrFile(Application.StartupPath + "/clientuploadlog.log")
        Catch ex As Exception
            'Silently ignore this
        Finally
            ' Finally closes the progress window on every exit, including the early Exit Sub and a
            ' swallowed exception.
            proc.Dispose()
        End Try

    End Sub
End Class
