' Stands in for the AEMAIL e-mail component (AEMAILLib: Pop3Server, Pop3Mail, SmtpServer, SmtpMail).
' Reading goes through MailKit's POP3 client, sending through System.Net.Mail. A host may be given as
' "host" or "host:port" (POP3 port 110, SMTP port 25 by default). LastError is 0 after a call that
' worked and 1 after one that failed.

Public Class Pop3Server
    Private ReadOnly Client As New MailKit.Net.Pop3.Pop3Client
    Public Property LastError As Integer

    Public Sub Connect(Host As String, User As String, Password As String)
        Try
            Dim hp = (Host & ":110").Split(":"c)
            Client.Connect(hp(0), CInt(hp(1)), MailKit.Security.SecureSocketOptions.Auto)
            Client.Authenticate(User, Password)
            LastError = 0
        Catch
            LastError = 1
        End Try
    End Sub

    Public Function IsConnected() As Integer
        Return If(Client.IsConnected, 1, 0)
    End Function

    Public ReadOnly Property CountMessages As Integer
        Get
            Return Client.Count
        End Get
    End Property

    ' Index is 1-based.
    Public Function GetEmailMessage(Index As Integer) As Pop3Mail
        Return New Pop3Mail With {.Message = Client.GetMessage(Index - 1)}
    End Function

    Public Sub DeleteMessage(Index As Integer)
        Client.DeleteMessage(Index - 1)
    End Sub

    Public Sub Disconnect()
        Client.Disconnect(True)
    End Sub
End Class

Public Class Pop3Mail
    Friend Message As MimeMessage

    Public ReadOnly Property Subject As String
        Get
            Return If(Message.Subject, "")
        End Get
    End Property

    Public ReadOnly Property Body As String
        Get
            Return If(Message.TextBody, If(Message.HtmlBody, ""))
        End Get
    End Property

    Public ReadOnly Property FromAddress As String
        Get
            Return String.Join(",", Message.From.Mailboxes.Select(Function(m) m.Address))
        End Get
    End Property

    Public ReadOnly Property CcAddress As String
        Get
            Return String.Join(",", Message.Cc.Mailboxes.Select(Function(m) m.Address))
        End Get
    End Property

    Public Function CountAttachments() As Integer
        Return Message.Attachments.Count
    End Function

    ' Index is 1-based.
    Public Function GetAttachmentName(Index As Integer) As String
        Dim a = Message.Attachments(Index - 1)
        Return If(a.ContentDisposition?.FileName, a.ContentType.Name)
    End Function

    Public Sub SaveAttachment(Index As Integer, FileName As String)
        Dim a = Message.Attachments(Index - 1)
        Using fs = File.Create(FileName)
            If TypeOf a Is MessagePart Then DirectCast(a, MessagePart).Message.WriteTo(fs) Else DirectCast(a, MimePart).Content.DecodeTo(fs)
        End Using
    End Sub
End Class

Public Class SmtpServer
    Private Client As SmtpClient
    Public Property LastError As Integer
    Public Property LogFile As String
    Public Property ActivityFile As String

    ' Checks that the server answers; the mail itself goes out on Send.
    Public Sub Connect(Host As String, User As String, Password As String)
        Try
            Dim hp = (Host & ":25").Split(":"c)
            Using tcp As New Net.Sockets.TcpClient(hp(0), CInt(hp(1)))
            End Using
            Client = New SmtpClient(hp(0), CInt(hp(1)))
            If User <> "" Then Client.Credentials = New Net.NetworkCredential(User, Password)
            LastError = 0
        Catch
            LastError = 1
        End Try
    End Sub

    Public Sub Send(Mail As SmtpMail)
        Try
            Mail.Message.From = New MailAddress(Mail.FromAddress)
            Mail.Message.Subject = Mail.Subject
            Mail.Message.Body = Mail.Body
            Client.Send(Mail.Message)
            LastError = 0
        Catch
            LastError = 1
        End Try
    End Sub

    Public Sub Clear()
        LastError = 0
    End Sub

    Public Sub Disconnect()
        Client?.Dispose()
    End Sub
End Class

Public Class SmtpMail
    Friend ReadOnly Message As New MailMessage
    Public Property Subject As String
    Public Property Body As String
    Public Property FromAddress As String

    Public Sub AddTo(Address As String, Name As String)
        Message.To.Add(New MailAddress(Address, Name))
    End Sub

    Public Sub AddCc(Address As String, Name As String)
        Message.CC.Add(New MailAddress(Address, Name))
    End Sub

    Public Sub AddBcc(Address As String, Name As String)
        Message.Bcc.Add(New MailAddress(Address, Name))
    End Sub

    Public Sub AddAttachment(FileName As String)
        Message.Attachments.Add(New Attachment(FileName))
    End Sub
End Class
