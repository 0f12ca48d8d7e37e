Public Class SendBulkMail

    Private _UpdateStatement As String = ""
    Public Property UpdateStatement() As String

        Get
            Return _UpdateStatement
        End Get
        Set(ByVal value As String)
            _UpdateStatement = value
        End Set
    End Property

    Private Sub cboPriority_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPriority.SelectedIndexChanged
        txtSelPriority.Text = 5 - Val(cboPriority.SelectedIndex)
    End Sub

    Private Sub btnAttachment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAttachment.Click
        Dim newForm1 As New FileAttachment()
        newForm1.ShowDialog()
        txtAttach.Text = newForm1.AttachmentFiles
    End Sub

    Private Sub btnSendMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendMail.Click

        If Me.AuthenticateEntry = False Then Exit Sub
        If MessageBox.Show("Are you sure you want to queue this message", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = MsgBoxResult.No Then Exit Sub
        Dim SQLTosave As String = ""
        Me.txtRecordedeDate.Text = Format(Now.Date, "yyyy-MM-dd")
        Me.txtTimeRecorded.Text = Now.TimeOfDay.Hours & ":" & Now.TimeOfDay.Minutes & ":" & Now.TimeOfDay.Seconds
        If UpdateStatement = "" Then Me.txtTransCode.Text = CLVar.GenTool.GenerateUniqueCode & CLVar.GenTool.GenerateRNDCode(True, True) & CLVar.GenTool.GenerateUniqueCode
        If Not Me.SaveAttarchment Then Exit Sub
        Me.txtStatus.Text = "pending"
        If UpdateStatement = "" Then
            SQLTosave = CLVar.GenTool.GenerateSQL(Me, "messagehistory", "", True)
        Else
            SQLTosave = CLVar.GenTool.GenerateSQL(Me, "messagehistory", UpdateStatement, False)
        End If
        If CLVar.GenTool.ExecuteSQL(SQLTosave) = True Then

            MessageBox.Show("Message successfully queued", "Mail Queued", MessageBoxButtons.OK)
            CLVar.GenTool.ClearControls(Me)
        Else
            MessageBox.Show("Mail was not sent, please try again", "Send Error", MessageBoxButtons.OK)
        End If

    End Sub

    Private Function AuthenticateEntry() As Boolean

        If txtTo.Text = "" Then
            MessageBox.Show("You have not entered Recipient ", "Please enter Recipient ", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If
        If ValidateGroupEmail(txtTo.Text) = False Then
            txtTo.Focus()
            Return False
        End If

        If txtSubject.Text = "" Then
            MessageBox.Show("You have not entered Subject ", "Please enter Subject ", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtSubject.Focus()
            Return False
        End If
        If txtBody.Text = "" Then
            MessageBox.Show("You have not entered Message Body ", "Please enter Body ", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtBody.Focus()
            Return False
        End If
        If txtCC.Text = "" OrElse ValidateGroupEmail(txtCC.Text) Then
        Else
            txtCC.Focus()
            Return False
        End If
        If Me.txtBcc.Text = "" OrElse ValidateGroupEmail(txtBcc.Text) Then
        Else
            txtBcc.Focus()
            Return False
        End If

        Return True
    End Function

    Private Function ValidateGroupEmail(ByVal MailAddress As String) As Boolean
        Dim MailAddresses() As String = MailAddress.Split(New Char() {","c})
        For i As Integer = 0 To MailAddresses.Length - 1
            If CLVar.GentoolWebClient.ValidateEmail(MailAddresses(i)) = False Then
                MessageBox.Show("You have entered incorrect email address", "Check your address(es)", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
        Next
        Return True
    End Function
    Private Function SaveAttarchment() As Boolean

        Dim newBar As New SendSMSProcess
        If txtAttach.Text = "" Then Return True
        Try
            'delete all the message
            Dim Dependents() As String = Split(Me.txtAttach.Text, "//;;;//", , CompareMethod.Binary)

            Dim SQL2Save As String = "insert into  messagefiles(Attachment, TransCode, extensionName,realFileName,fileTranscode) values ('"
            Dim SQL1 As String = ""
            Dim ExentionName As String = ""
            Dim SQL2 As String = ""
            Dim rFileName As String = ""
            Dim FileAppoint As String = ""
            CLVar.GenTool.ExecuteSQL("Delete from messagefiles where TransCode='" & Replace(txtTransCode.Text, "'", "''") & "'")

            Dim i As Integer
            newBar.Show()
            newBar.CancelStartedProcess = False
            newBar.Text = "Attaching files...please wait"
            Application.DoEvents()
            Dim count2 As Integer = 0
            'attach the files
            For i = 0 To Dependents.Length - 1
                'This allows for cancelling as at when due
                If newBar.CancelStartedProcess = True Then
                    If MessageBox.Show("Are you sure you want to cancel file attachment", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = MsgBoxResult.No Then
                        newBar.CancelStartedProcess = False
                    Else
                        Return True
                    End If
                End If
                Application.DoEvents()

                FileAppoint = CLVar.GenTool.GenerateRNDCode(True, True) & CLVar.GenTool.GenerateUniqueCode
                rFileName = System.IO.Path.GetFileName(Dependents(i))
                ExentionName = System.IO.Path.GetExtension(Dependents(i))
                SQL1 = CLVar.GenTool.Base64Encode(Dependents(i), SQL1)
                SQL2 = SQL2Save & SQL1 & "','" & Replace(txtTransCode.Text, "'", "''") & "','" & Replace(ExentionName, "'", "''") & "','" & Replace(rFileName, "'", "''") & "','" & FileAppoint & "')"
                If CLVar.GenTool.ExecuteSQL(SQL2) = True Then
                    count2 = count2 + 1
                End If

                Application.DoEvents()
                newBar.Text = "Attaching..." & System.IO.Path.GetFileName(Dependents(i))
                CLVar.GenTool.Docountering(newBar.Bar1, newBar.lblCounter, Dependents.Length, i + 1, "")

            Next
            If count2 <> Dependents.Length Then
                MessageBox.Show("All your files were not attached, please try again later", "File Error")
                Return False
            End If
            Return True
        Catch ex As Exception
            Return False
        Finally
            newBar.Dispose()
        End Try

    End Function

    Private Sub btnSaveDraft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveDraft.Click
        If Me.AuthenticateEntry = False Then Exit Sub
        If MessageBox.Show("Are you sure you want to save this draft mail", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = MsgBoxResult.No Then Exit Sub
        Me.txtRecordedeDate.Text = Format(Now.Date, "yyyy-MM-dd")
        Me.txtTimeRecorded.Text = Now.TimeOfDay.Hours & ":" & Now.TimeOfDay.Minutes & ":" & Now.TimeOfDay.Seconds

        Me.txtStatus.Text = "Draft"

        If UpdateStatement = "" Then Me.txtTransCode.Text = CLVar.GenTool.GenerateUniqueCode & CLVar.GenTool.GenerateRNDCode(True, True) & CLVar.GenTool.GenerateUniqueCode
        If Not Me.SaveAttarchment Then Exit Sub
        Dim SQLTosave As String = CLVar.GenTool.GenerateSQL(Me, "messagehistory", "", True)
        If CLVar.GenTool.ExecuteSQL(SQLTosave) = True Then
            MessageBox.Show("Message successfully Saved", "Draft Saved OK", MessageBoxButtons.OK)
            CLVar.GenTool.ClearControls(Me)
        Else
            CLVar.GenTool.ExecuteSQL("Delete from messagehistory where TransCode='" & Replace(txtTransCode.Text, "'", "''") & "'")
            MessageBox.Show("Mail was not saved, please try again", "Save Error", MessageBoxButtons.OK)
        End If
    End Sub

    Private Function AssignFileName(ByVal FilePath As String) As String
        If Trim(FilePath) = "" Then Return ""
        Return CLVar.GenTool.GenerateRNDCode(True, True) & System.IO.Path.GetExtension(FilePath)
    End Function

    Private Sub NorvinixButton2_Click(sender As Object, e As System.EventArgs) Handles NorvinixButton2.Click
        If My.Forms.AddressEmailBookIMport.Visible Then
            My.Forms.AddressEmailBookIMport.frmw = Me
            My.Forms.AddressEmailBookIMport.Activate()
        Else
            My.Forms.AddressEmailBookIMport.frmw = Me
            My.Forms.AddressEmailBookIMport.Show(Me)
        End If
    End Sub
End Class
