' Stands in for the vendor's SOAP web service behind the proxy xsmsblast.mitatiasmsBlast (a billing, sign-in and
' SMS-gateway server) and for the plain-HTTP .php pages the program appends to the same address.
' Start: mono SmsWebService.exe [port, default 8089] [database file, default SmsWebService.db beside it]; it listens
' on http://127.0.0.1:<port>/ and serves any path (settings.xml names .../smsblast/smsBlast.asmx).
' Endpoints for tests only (the program never calls them):
'   POST /test/credit?uniqueCode=..&qty=..[&version=..]  gives the account qty SMS units (and an edition); answers the balance
'   GET  /test/sent[?uniqueCode=..]                       answers the accepted sends (table outbox) as DataSet XML
'   POST /test/oldaccount?username=..&password=..&CompanyName=..  places an old-version account (table oldaccounts, columns by name)
Module Program
    Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"

    Sub Main(ByVal args As String())
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        Dim ports As String() = If(args.Length > 0, args(0), "8089").Split(","c)
        Dim port As Integer = CInt(ports(0))
        Store.Open(If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SmsWebService.db")))
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        For Each p As String In ports.Skip(1)
            listener.Prefixes.Add("http://www.smsvendor.example:" & CInt(p) & "/")
        Next
        listener.Start()
        Console.WriteLine("SmsWebService listening on http://127.0.0.1:" & port & "/")
        Do
            Dim c As HttpListenerContext = listener.GetContext()
            Try
                Handle(c)
            Catch ex As Exception
                Console.WriteLine(ex.ToString())
                Try
                    Reply(c, 500, "text/plain", ex.Message)
                Catch
                End Try
            End Try
        Loop
    End Sub

    Sub Handle(ByVal c As HttpListenerContext)
        Dim req As HttpListenerRequest = c.Request
        Dim path As String = req.Url.AbsolutePath
        Dim q = req.QueryString
        If path = "/test/credit" AndAlso req.HttpMethod = "POST" Then
            Dim balance As String = Service.GiveCredit(q("uniqueCode"), Val(q("qty")), q("version"))
            Reply(c, If(balance = "", 404, 200), "text/plain", balance)
        ElseIf path = "/test/sent" Then
            Reply(c, 200, "text/xml; charset=utf-8", Service.Sent(q("uniqueCode")))
        ElseIf path = "/test/oldaccount" AndAlso req.HttpMethod = "POST" Then
            Service.AddOldAccount(q)
            Reply(c, 200, "text/plain", "")
        ElseIf path.EndsWith("checkregister.php") OrElse path.EndsWith("activatexmobileoffice.php") Then
            ' Licence calls: registration checks and online activation always refuse.
            Reply(c, 200, "text/plain", "licence++++refused++++No registration or activation is granted by this server")
        ElseIf path.EndsWith("checkaccountmove.php") OrElse path.EndsWith("EditRecordnet.php") Then
            ' Help -> Move Version: an old-version account not yet moved, by its login; anything else is refused.
            Dim rec As String = Service.OldAccount(q("username"), q("password"))
            Reply(c, 200, "text/plain", If(rec Is Nothing, "move++++refused++++No old-version account waits to be moved with this login",
                                           "move++++success" & If(path.EndsWith("EditRecordnet.php"), "++++" & rec, "")))
        ElseIf path.EndsWith(".php") Then
            Reply(c, 404, "text/plain", "")
        ElseIf req.HttpMethod = "GET" Then
            ' DISCO, so that the proxy's Discover() finds its binding; the soap address points back here.
            Reply(c, 200, "text/xml; charset=utf-8", "<?xml version=""1.0"" encoding=""utf-8""?><discovery xmlns=""http://schemas.xmlsoap.org/disco/""><soap address=""" & _
                  Security.SecurityElement.Escape(req.Url.GetLeftPart(UriPartial.Path)) & """ xmlns:q1=""" & Service.Ns & """ binding=""q1:mitatiasmsBlastSoap"" xmlns=""http://schemas.xmlsoap.org/disco/soap/"" /></discovery>")
        Else
            Dim doc As New XmlDocument
            doc.Load(req.InputStream)
            Dim op As XmlElement = CType(doc.GetElementsByTagName("Body", SoapNs)(0), XmlElement).SelectSingleNode("*")
            Dim p As New Dictionary(Of String, XmlElement)
            For Each n As XmlNode In op.ChildNodes
                If TypeOf n Is XmlElement Then p(n.LocalName) = n
            Next
            Dim extra As String = Nothing
            Dim result As Object
            Try
                result = Service.Invoke(op.LocalName, p, extra)
            Catch ex As Exception
                Console.WriteLine(op.LocalName & ": " & ex.ToString())
                Reply(c, 500, "text/xml; charset=utf-8", "<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""" & SoapNs & """><soap:Body><soap:Fault><faultcode>soap:Server</faultcode><faultstring>" & _
                      Security.SecurityElement.Escape(ex.Message) & "</faultstring></soap:Fault></soap:Body></soap:Envelope>")
                Return
            End Try
            Reply(c, 200, "text/xml; charset=utf-8", Envelope(op.LocalName, result, extra))
        End If
    End Sub

    ' SOAP 1.1 document/literal wrapped reply: <OpResponse><OpResult>..</OpResult>[<ResponseMessage>..]</OpResponse>.
    ' A DataSet goes as schema + diffgram; the members of the data classes go in their own namespace (Service.DataNs).
    Function Envelope(ByVal op As String, ByVal result As Object, ByVal extra As String) As String
        Dim sw As New StringWriter
        Using w As XmlWriter = XmlWriter.Create(sw)
            w.WriteStartElement("soap", "Envelope", SoapNs)
            w.WriteStartElement("soap", "Body", SoapNs)
            w.WriteStartElement(op & "Response", Service.Ns)
            If result IsNot Nothing Then
                w.WriteStartElement(op & "Result", Service.Ns)
                If TypeOf result Is DataSet Then
                    CType(result, DataSet).WriteXmlSchema(w)
                    CType(result, DataSet).WriteXml(w, XmlWriteMode.DiffGram)
                ElseIf TypeOf result Is Dictionary(Of String, Object) Then
                    For Each kv As KeyValuePair(Of String, Object) In CType(result, Dictionary(Of String, Object))
                        If kv.Value IsNot Nothing AndAlso Not IsDBNull(kv.Value) Then w.WriteElementString(kv.Key, Service.DataNs, Wire(kv.Value))
                    Next
                Else
                    w.WriteString(Wire(result))
                End If
                w.WriteEndElement()
            End If
            If extra IsNot Nothing Then w.WriteElementString("ResponseMessage", Service.Ns, extra)
            w.WriteEndDocument()
        End Using
        Return sw.ToString().Replace("encoding=""utf-16""", "encoding=""utf-8""")
    End Function

    Function Wire(ByVal v As Object) As String
        If TypeOf v Is Boolean Then Return If(CBool(v), "true", "false")
        Return Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
    End Function

    Sub Reply(ByVal c As HttpListenerContext, ByVal status As Integer, ByVal type As String, ByVal body As String)
        Dim b As Byte() = New System.Text.UTF8Encoding(False).GetBytes(body)
        c.Response.StatusCode = status
        c.Response.ContentType = type
        c.Response.ContentLength64 = b.Length
        c.Response.OutputStream.Write(b, 0, b.Length)
        c.Response.Close()
    End Sub
End Module
