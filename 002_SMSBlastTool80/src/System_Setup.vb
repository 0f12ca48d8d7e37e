Public Class System_Setup

    ''' <summary>
    ''' The inputs are tagged with config columns; the one config row is loaded into them and only
    ''' ever updated, so the button keeps its update caption and the values stay after saving.
    ''' </summary>
    Private Sub System_Setup_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        btnSave.frm = Me
        btnSave.TableName = "config"
        btnSave.ControlCaption = btnSave.UpdateCaption
        btnSave.ClearAfterSaving = False
        ' The hidden grd holds the row: a grid made in code keeps no values under Mono.
        grd.CommandText = "Select * from config"
        grd.FillGrid()
        For Each c In {cboBackupFreq, cboBlastSpeed, cboMaxDigit, cboAbnormalDigit, cboClientVersion, CboUploadSeekTime, cboMailRetryTime, cboSMSBlastTime}
            c.Refresh_SQL(False, "")
        Next
        CLVar.GenTool.FillTaggedBox(Me, grd, 0)
    End Sub

    Private Sub System_Setup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F3 Then btnSave_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' GoSave clears FillGrdWhereSQL after every save, so it is set before each one. The saved
    ''' settings take effect at once.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        CLVar.FillGrdWhereSQL = " where sysID=" & Val(txtID.Text)
        btnSave.GoSave()
        CLVar.GenTool.SetSystemStaticData()
    End Sub

    Private Sub btnBackupRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackupRestore.Click
        Dim x As New BackupRestore
        x.MdiParent = Me.MdiParent
        x.Show()
    End Sub

    Private Sub btnTestEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestEmail.Click
        Try
            Dim Mail As New System.Net.Mail.MailAddress(txtDisplayedEmail.Text)
            If CLVar.GentoolWebClient.fastSystemEmail(txtSMPTAddress.Text, txtSMPTUsername.Text, txtSMPTPassword.Text, "This is a test mail from SMS Blast Tool 8.0", "SMTP Test", Mail, Mail) Then
                MessageBox.Show("Test mail was sent to " & txtDisplayedEmail.Text, "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
        Catch ex As Exception
        End Try
        MessageBox.Show("Test mail was not sent, please check the SMTP settings", "failed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    ''' <summary>
    ''' A reachable LAN FTP address may get the network folders the program uses.
    ''' </summary>
    Private Sub btnLANTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLANTest.Click
        If CLVar.GentoolWebClient.ConnectFTP(txtftpLANAddress.Text, txtftpLANUsername.Text, txtftpLANPassword.Text) Then
            If MessageBox.Show("Connection was successful, do you want to create the network folders now", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Dim x As New XCreate_Network_Folders
                x.NetAddress = txtftpLANAddress.Text
                x.Username = txtftpLANUsername.Text
                x.Password = txtftpLANPassword.Text
                x.ShowDialog()
            End If
        Else
            MessageBox.Show("Connection failed, please check the LAN FTP settings", "failed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    Private Sub btnClientFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClientFiles.Click
        Dim x As New ClientFileUploadWindow
        x.MdiParent = Me.MdiParent
        x.Show()
    End Sub

    Private Sub btnErrorViewer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnErrorViewer.Click
        Dim x As New ErrorViewer
        x.MdiParent = Me.MdiParent
        x.Show()
    End Sub

    ''' <summary>
    ''' Backup folders are kept one per line; the first is where the backup is written.
    ''' </summary>
    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Dim fb As New FolderBrowserDialog
        If fb.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If txtBackupPaths.Text = "" Then txtBackupPaths.Text = fb.SelectedPath Else txtBackupPaths.Text &= vbCrLf & fb.SelectedPath
        End If
    End Sub

    Private Sub NorvinixButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NorvinixButton2.Click
        txtBackupPaths.Text = ""
    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        Dim x As New ForgottenWebPassword
        x.ShowDialog()
    End Sub

    Private Sub lblActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblActivate.Click
        Dim x As New ActivateOldUser
        x.MdiParent = Me.MdiParent
        x.Show()
    End Sub
End Class
