' Stands in for a GSM modem device: answers the text-mode AT commands AT, ATE0, AT+CMGF=1, AT+CMGS,
' AT+CMGL and AT+CMGD on the modem end of a pseudo-terminal pair.
' Start (as root; the /dev/ttyUSB0 link is what the program opens and what its port list shows):
'   socat pty,raw,echo=0,link=/dev/ttyUSB0 pty,raw,echo=0,link=/tmp/ttyGSM0-modem &
'   mono out/GsmModem.exe /tmp/ttyGSM0-modem /tmp/gsmmodem &
' Sent SMS: each AT+CMGS adds a line "number<TAB>text" (line breaks in the text as \n) to <dir>/sent.txt;
' a number that is not digits (with an optional +) gets +CMS ERROR: 304.
' Incoming SMS: put a file <dir>/sim/<any>.txt (first line the sender's number, the rest the text); the
' modem takes it onto its SIM as <dir>/sim/<index>.sms, lists it on AT+CMGL and deletes it on AT+CMGD=<index>.
Module GsmModem
    Private Folder, SimFolder As String
    Private Port, Reader As FileStream
    Private Ref As Integer

    Sub Main(args As String())
        Folder = If(args.Length > 1, args(1), "/tmp/gsmmodem")
        SimFolder = Path.Combine(Folder, "sim")
        Directory.CreateDirectory(SimFolder)
        ' separate streams: a read-write FileStream would write its read buffer back to the terminal
        Dim dev As String = If(args.Length > 0, args(0), "/tmp/ttyGSM0-modem")
        Reader = New FileStream(dev, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
        Port = New FileStream(dev, FileMode.Open, FileAccess.Write, FileShare.ReadWrite)
        Dim line As New Text.StringBuilder, smsTo As String = Nothing, b(0) As Byte
        Do While Reader.Read(b, 0, 1) = 1
            Dim c As Char = ChrW(b(0))
            If smsTo IsNot Nothing Then
                ' text of AT+CMGS: Ctrl-Z sends it, Esc drops it
                If c = ChrW(26) Then
                    File.AppendAllText(Path.Combine(Folder, "sent.txt"), smsTo & vbTab & line.ToString.Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).Replace(vbLf, "\n") & vbLf)
                    Ref += 1
                    Answer(vbCrLf & "+CMGS: " & Ref & vbCrLf & vbCrLf & "OK" & vbCrLf)
                    smsTo = Nothing : line.Clear()
                ElseIf c = ChrW(27) Then
                    Answer(vbCrLf & "OK" & vbCrLf)
                    smsTo = Nothing : line.Clear()
                Else
                    line.Append(c)
                End If
            ElseIf c = vbCr Then
                Dim cmd As String = line.ToString.Trim : line.Clear()
                If cmd.ToUpper.StartsWith("AT+CMGS=") Then
                    ' a number that is not digits (with an optional +) is refused
                    smsTo = cmd.Substring(8).Trim(""""c)
                    If Text.RegularExpressions.Regex.IsMatch(smsTo, "^\+?\d+$") Then Answer(vbCrLf & "> ") Else Answer(vbCrLf & "+CMS ERROR: 304" & vbCrLf) : smsTo = Nothing
                ElseIf cmd <> "" Then
                    Answer(vbCrLf & Command(cmd.ToUpper) & vbCrLf)
                End If
            ElseIf c <> vbLf Then
                line.Append(c)
            End If
        Loop
    End Sub

    Private Function Command(cmd As String) As String
        If cmd = "AT" OrElse cmd = "ATE0" OrElse cmd = "AT+CMGF=1" Then Return "OK"
        If cmd.StartsWith("AT+CMGL") Then
            TakeDrops()
            Dim list As String = ""
            For Each f In Directory.GetFiles(SimFolder, "*.sms").OrderBy(Function(x) Val(Path.GetFileNameWithoutExtension(x)))
                Dim lines() As String = File.ReadAllText(f).Split({vbLf}, 2, StringSplitOptions.None)
                list &= "+CMGL: " & Path.GetFileNameWithoutExtension(f) & ",""REC READ"",""" & lines(0).Trim & """,,""" & File.GetLastWriteTime(f).ToString("yy\/MM\/dd,HH:mm:ss") & "+00""" & vbCrLf & If(lines.Length > 1, lines(1).TrimEnd(vbCr, vbLf), "") & vbCrLf
            Next
            Return list & If(list = "", "", vbCrLf) & "OK"
        End If
        If cmd.StartsWith("AT+CMGD=") Then
            Dim f As String = Path.Combine(SimFolder, Val(cmd.Substring(8)) & ".sms")
            If Not File.Exists(f) Then Return "+CMS ERROR: 321"
            File.Delete(f)
            Return "OK"
        End If
        Return "ERROR"
    End Function

    ' Dropped *.txt files become SIM messages under the lowest free index.
    Private Sub TakeDrops()
        For Each f In Directory.GetFiles(SimFolder, "*.txt").OrderBy(Function(x) File.GetLastWriteTime(x))
            Dim i As Integer = 1
            Do While File.Exists(Path.Combine(SimFolder, i & ".sms")) : i += 1 : Loop
            File.Move(f, Path.Combine(SimFolder, i & ".sms"))
        Next
    End Sub

    Private Sub Answer(s As String)
        Dim b() As Byte = Text.Encoding.ASCII.GetBytes(s)
        Port.Write(b, 0, b.Length)
        Port.Flush()
    End Sub
End Module
