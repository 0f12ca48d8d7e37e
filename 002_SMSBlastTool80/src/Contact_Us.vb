' Contact form that checks the sender's name, email address, contact reason and message body in
' order, and shows an error for the first one that fails. After a yes/no confirmation it builds a
' plain-text message and sends it through CLVar.GentoolWebClient.fastSystemEmail. It then reports
' success or failure in a message box. Changing the contact reason also relabels the location
' field's prompt.
Imports System.Net.Mail

Public Class Contact_Us
    Dim bodyMsg As String = ""
    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        'Send the message to the system admin
        If txtFullName.Text = "" Then
            MessageBox.Show("You have not entered your name", "Error")
        ElseIf txtTo.Text = "" Then
            MessageBox.Show("You have not entered your email address", "Error")
        ElseIf txtTo.Text.IndexOf(".") < 1 Or txtTo.Text.IndexOf("@") < 1 Then
            MessageBox.Show("Incorrect email address", "Error")
        ElseIf txtSubject.Text = "" Then
            MessageBox.Show("You have not selected contact reason", "Error")
        ElseIf txtBody.Text = "" Then
            MessageBox.Show("You have not entered message body", "Error")
        Else
            ' Answering No returns before anything is sent, so the fields keep their text.
            If MessageBox.Show("Are you sure you want to continue sending the message", "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
            ' Reason index 0 labels the location text as a slip number and every other index
            ' labels it as a location, matching the prompt set in txtSubject_SelectedIndexChanged.
            Dim msg As String = If(txtSubject.SelectedIndex = 0, "Slip Number: ", "Location: ") & txtLocation.Text & vbCrLf & " Sender's Name: " & txtFullName.Text & vbCrLf & " Sender's Email: " & txtTo.Text & vbCrLf & " Contact Reason: " & txtSubject.Text & vbCrLf & " Message Body: " & txtBody.Text
            Dim result As Boolean
            result = CLVar.GentoolWebClient.fastSystemEmail("mail.support.example", _
                                                     "inbox@support.example", _
                                                     "<smtp-password>", msg, _
                                                     "ErrorMsg from " & CLVar.UniqueCode, _
                                                     New MailAddress("inbox@support.example"), _
                                                     New MailAddress("inbox@support.example"))
            ' The Boolean from fastSystemEmail alone picks which message the user sees.
            If result = True Then
                MessageBox.Show("Thanks, you have submitted your message to the server", "We will get back to you if neccessary")
            Else
                MessageBox.Show("Connection to the server failed", "Please check your internet")
            End If
        End If
    End Sub

    Private Sub txtSubject_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSubject.SelectedIndexChanged
        ' The label text changes to match the prefix the send handler will use for the same
        ' selected index.
        If txtSubject.SelectedIndex = 0 Then
            bodyMsg = " Slip Number: " & txtLocation.Text & vbCrLf & "Sender's Name: " & txtFullName.Text & vbCrLf & "Message Body: " & txtBody.Text
            Label3.Text = "Enter Slip No. & Bank Name"
        Else
            bodyMsg = " Location: " & txtLocation.Text & vbCrLf & "Sender's Name: " & txtFullName.Text & vbCrLf & "Message Body: " & txtBody.Text
            Label3.Text = "Enter Location"
        End If
    End Sub

End Class
