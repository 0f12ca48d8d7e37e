''' <summary>
''' Downloads the update files listed in txtFilesToDownload (one a line) into
''' StartupPath\newversion\, the folder the FileTransport updater copies from. A file that
''' check4Update already decoded into StartupPath\updates\ is copied from there; any other is
''' fetched by FTP, from the line itself when it is a URL, else from the LAN's clientfiles folder.
''' </summary>
Public Class smsBlastDownloader

    Private Sub btnDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownload.Click
        Dim folder As String = Application.StartupPath & "\newversion\"
        Dim done As Integer = 0, failed As Integer = 0
        IO.Directory.CreateDirectory(folder)
        For Each line As String In txtFilesToDownload.Lines
            Dim name As String = IO.Path.GetFileName(line.Trim)
            If name = "" Then Continue For
            lblStatus.Text = "Downloading " & name & "..."
            Application.DoEvents()
            Dim local As String = Application.StartupPath & "\updates\" & name
            Dim ok As Boolean
            If IO.File.Exists(local) Then
                IO.File.Copy(local, folder & name, True)
                ok = True
            Else
                ok = CLVar.GentoolWebClient.DownloadFTPFile(folder & name, IIf(line.Contains("://"), line.Trim, CLVar.FTPLANAddress & "/clientfiles/" & name))
            End If
            If ok Then done += 1 Else failed += 1
        Next
        lblStatus.Text = done & " file(s) downloaded, " & failed & " failed"
        If done > 0 Then MessageBox.Show(done & " file(s) downloaded. The update is applied when the program closes", "Update")
    End Sub
End Class
