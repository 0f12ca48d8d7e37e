Partial Public Class NorvinixFunctions

#Region "GSM Modem"

    ''' <summary>
    ''' Sends each pending modem draft through the enabled gsmports port named in its portName, one
    ''' AT+CMGS per number of its GSM list, and marks it success or fail as StartDirectBlast does. A
    ''' port that cannot be opened or stops answering leaves its drafts pending for the next run.
    ''' </summary>
    Public Sub BlastViaPhone()
        Dim dsDraft As DataSet = DataSetData("select sysID,GSM,MessageBody,portName from draft where Status='pending' AND ReportLocation='modem'")
        Dim dsPorts As DataSet = DataSetData("select portname,portSpeed from gsmports where RecordStatus=0")
        If dsDraft Is Nothing OrElse dsPorts Is Nothing OrElse dsDraft.Tables(0).Rows.Count = 0 Then Exit Sub
        For Each portRow As DataRow In dsPorts.Tables(0).Rows
            Dim modem() As IO.Stream = Nothing
            Try
                Dim drafts() As DataRow = dsDraft.Tables(0).Select().Where(Function(r) r("portName").ToString = portRow("portname").ToString).ToArray
                If drafts.Length = 0 Then Continue For
                modem = OpenModem(portRow("portname").ToString, Val(portRow("portSpeed").ToString))
                ModemCommand(modem, "AT+CMGF=1" & vbCr, vbCrLf & "OK" & vbCrLf)
                For Each draftRow As DataRow In drafts
                    Dim sent As Boolean = True
                    For Each mobile As String In draftRow("GSM").ToString.Split(","c)
                        If mobile.Trim = "" Then Continue For
                        If ModemCommand(modem, "AT+CMGS=""" & mobile.Trim & """" & vbCr, "> ").EndsWith("> ") Then
                            sent = ModemCommand(modem, draftRow("MessageBody").ToString & Chr(26), vbCrLf & "OK" & vbCrLf).Contains("+CMGS") AndAlso sent
                        Else
                            sent = False
                        End If
                    Next
                    ExecuteWithValues(If(sent, "Update draft Set Status='success' Where sysID=@p0", "Update draft Set SendAttempt=SendAttempt+1,Status='fail' Where sysID=@p0"), draftRow("sysID").ToString)
                Next
            Catch ex As Exception
                GrabError(ex.Message, "BlastViaPhone")
            Finally
                If modem IsNot Nothing Then modem(0).Close() : modem(1).Close()
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Moves the messages on the SIM of each enabled modem into intbound (SaveMessageInbox, for
    ''' ProcessPhoneMessage) and deletes each saved one from the SIM.
    ''' </summary>
    Public Sub ReadSIM()
        Dim dsPorts As DataSet = DataSetData("select portname,portSpeed from gsmports where RecordStatus=0")
        If dsPorts Is Nothing Then Exit Sub
        For Each portRow As DataRow In dsPorts.Tables(0).Rows
            Dim modem() As IO.Stream = Nothing
            Try
                modem = OpenModem(portRow("portname").ToString, Val(portRow("portSpeed").ToString))
                ModemCommand(modem, "AT+CMGF=1" & vbCr, vbCrLf & "OK" & vbCrLf)
                ' Each entry is +CMGL: index,"stat","number",,"date" and a line break, then the text.
                For Each entry As String In ModemCommand(modem, "AT+CMGL=""ALL""" & vbCr, vbCrLf & "OK" & vbCrLf).Split({"+CMGL: "}, StringSplitOptions.None).Skip(1)
                    Dim head() As String = entry.Substring(0, entry.IndexOf(vbCrLf)).Split(","c)
                    Dim msg As String = entry.Substring(entry.IndexOf(vbCrLf) + 2)
                    If msg.EndsWith(vbCrLf & "OK" & vbCrLf) Then msg = msg.Remove(msg.Length - 6)
                    If SaveMessageInbox(msg.TrimEnd(vbCr, vbLf), head(2).Trim(""""c), GenerateRNDCode(True, True) & GenerateUniqueCode() & GenerateRNDCode(True, True) & GenerateUniqueCode()) Then
                        ModemCommand(modem, "AT+CMGD=" & head(0).Trim & vbCr, vbCrLf & "OK" & vbCrLf)
                    End If
                Next
            Catch ex As Exception
                GrabError(ex.Message, "ReadSIM")
            Finally
                If modem IsNot Nothing Then modem(0).Close() : modem(1).Close()
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Queues a two-way reply as a pending draft (GoSaveDraftMsg): ReplyMode "Modem" for the first
    ''' enabled modem port, sent by BlastViaPhone; otherwise as a single internet SMS, as Send_Single_SMS
    ''' queues one.
    ''' </summary>
    Public Sub SaveInMessageQueue(ByVal ReplyMode As String, ByVal Message As String, ByVal Mobile As String)
        Dim portName As String = "", senderName As String = CLVar.SendersName, location As String = "single"
        If ReplyMode = "Modem" Then
            location = "modem"
            Dim dsPorts As DataSet = DataSetData("select portname,simNumber from gsmports where RecordStatus=0")
            If Not (dsPorts Is Nothing OrElse dsPorts.Tables(0).Rows.Count = 0) Then
                portName = dsPorts.Tables(0).Rows(0)("portname").ToString
                senderName = dsPorts.Tables(0).Rows(0)("simNumber").ToString
            End If
        End If
        GoSaveDraftMsg(Message, Mobile, senderName, "pending", GenerateRNDCode(True, True) & GenerateUniqueCode(), portName, "Text", GenerateUniqueCode() & GenerateRNDCode(True, True), location)
    End Sub

    ' Runs one statement on the program's database with its values as parameters @p0, @p1, ...
    Friend Function ExecuteWithValues(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Using conn As New SqlServerCe.SqlCeConnection(CLVar._ConnectionString), cmd As New SqlServerCe.SqlCeCommand(sql, conn)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            conn.Open()
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>
    ''' Collapses each run of spaces, tabs and line breaks to one space and trims the ends, so that
    ''' "  VOTE" & vbCrLf & "A" starts with the code "VOTE A".
    ''' </summary>
    Public Function reformatinboxmsg(ByVal msg As String) As String
        Return System.Text.RegularExpressions.Regex.Replace(msg, "\s+", " ").Trim
    End Function

    ''' <summary>
    ''' Opens a modem port as {reader, writer}. Mono 6.8's SerialPort cannot open a pseudo-terminal
    ''' (setting DTR fails there with an IOException), so such a port is opened as its device file,
    ''' with separate read and write streams (one read-write FileStream would write its read buffer back).
    ''' </summary>
    Friend Function OpenModem(ByVal portName As String, ByVal portSpeed As Integer) As IO.Stream()
        Dim port As New IO.Ports.SerialPort(portName, If(portSpeed > 0, portSpeed, 9600))
        Try
            port.Open()
            Return {port.BaseStream, port.BaseStream}
        Catch ex As IO.IOException
            Return {New IO.FileStream(portName, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite), New IO.FileStream(portName, IO.FileMode.Open, IO.FileAccess.Write, IO.FileShare.ReadWrite)}
        End Try
    End Function

    ''' <summary>
    ''' Writes an AT command (or an SMS text) and reads the answer until it ends with ending or with an
    ''' ERROR line; no answer within 10 seconds raises a TimeoutException.
    ''' </summary>
    Private Function ModemCommand(ByVal modem() As IO.Stream, ByVal command As String, ByVal ending As String) As String
        Dim b() As Byte = System.Text.Encoding.ASCII.GetBytes(command)
        modem(1).Write(b, 0, b.Length)
        modem(1).Flush()
        Dim reply As String = ""
        ReDim b(1023)
        Do Until reply.EndsWith(ending) OrElse System.Text.RegularExpressions.Regex.IsMatch(reply, "ERROR(: \d+)?\r\n$")
            Dim reading As Threading.Tasks.Task(Of Integer) = modem(0).ReadAsync(b, 0, b.Length)
            If Not reading.Wait(10000) OrElse reading.Result = 0 Then Throw New TimeoutException("The GSM modem gave no answer to " & command)
            reply &= System.Text.Encoding.ASCII.GetString(b, 0, reading.Result)
        Loop
        Return reply
    End Function

#End Region

End Class
