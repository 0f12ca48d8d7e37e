' Stands in for the web methods of the vendor's SMS web service that the program calls (see Program.vb for how to
' start it). Replies use the forms the callers parse: "text|code" (1 = done, 2 = refused, shown as
' "SERVER RETURNS~~~text"), DataSets read by column position, ClientManagement/ResellerManagement/BalanceResponse.
' Billing answers unpaid: accounts start with no credit, no edition, no DB-Net and no reseller package; what costs
' credit is refused until a test gives credit (POST /test/credit). Accepted sends are kept in the table outbox.
Module Service
    Public Const Ns As String = "https://lanronor.com/xsmsblast/"
    Public Const DataNs As String = "https://lanronor.example/xsmsblast/"
    Const ResellerPrice As Long = 1000, DbNetPrice As Long = 500

    ' ClientManagement member = clienthistory column
    ReadOnly AccountMap As String() = {"username=webUsername", "password=webPassword", "companyName=CompanyName", "companyAddress=CompanyAddress",
        "contactPerson=ContactPerson", "contactEmail=contactEmail", "contactMobile=contactPhone", "religion=contactReligion", "country=contactCountry",
        "DOB=DOB", "passwordHint=passwordHint", "netSecurityNameAsnwer=netSecurityNameAsnwer", "webAccess=webAccess", "route=route",
        "resellerNo=resellerNo", "BundleNo=BundleNo", "bundleName=bundleName"}
    ' ResellerManagement members kept in resellers (same names)
    ReadOnly ResellerMembers As String() = {"webusername", "Password", "companyName", "companyAddress", "companywebSite", "emailAddress", "mobileNumber",
        "paaccountName", "paaccountNumber", "pabankBranch", "pabankName", "pacurrencyName", "paMessage", "ptqty", "ptamt", "showResellerModule",
        "splashScreen", "aboutusScreen"}

    ' Old-version accounts (oldaccounts) in the order VersionConverter reads EditRecordnet's fields
    ReadOnly OldAccountFields As String() = {"CompanyName", "CompanyAddress", "ContactPerson", "contactEmail", "contactPhone", "username", "password",
        "contactReligion", "contactCountry", "DOB", "passwordHint", "route", "IsReseller", "resellerNo"}

    Function Invoke(ByVal op As String, ByVal p As Dictionary(Of String, XmlElement), ByRef responseMessage As String) As Object
        Dim s = Function(n As String) If(p.ContainsKey(n), p(n).InnerText, "")
        Select Case op
            Case "getDataSet"
                Return Attempt(Function() Store.Query(Sql(s("CenteralValue"))))
            Case "getTextLevel"
                Return If(Attempt(Function() Convert.ToString(Store.Scalar(Sql(s("CenteralValue"))))), "")
            Case "SetDataLevel"
                Return Attempt(Function() Store.Exec(Sql(s("CenteralValue")))) IsNot Nothing
            Case "SetAddressHistory"
                If Attempt(Function() Store.Exec(Sql(s("CenteralValue")))) Is Nothing Then Return False
                For Each t As String In {"addressgroup", "addressbook"}
                    Store.Exec("DELETE FROM " & t & " WHERE UniqueCode=@p0 AND cUniqueCode=@p1", s("UniqueCode"), s("cUniqueCode"))
                Next
                Return True
            Case "getRoute"
                Return Store.Query("SELECT RouteID, RouteName FROM routes ORDER BY RouteID")
            Case "GetBalance", "GetBalanceExtra"
                Return Balance(s("UniqueCode"), s("Username"), s("Password"))
            Case "xSendBulkSMS", "AutoBulkSMS", "scheduleMessage"
                Return Send(op, s("UniqueCode"), s("cUniqueCode"), s("SMSMessage"), s("Mobile"), s("SenderName"), s("msgType"), s("TransCode"),
                            s("xUserHostComputer"), s("ScheduleDate"), s("expiryDate"), s("sTime"))
            Case "ModifyRegistration"
                Return ModifyRegistration(Obj(p, "CreateNewClient"))
            Case "getRegistration"
                Dim c = Obj(p, "ExistingClient")
                Dim uc = Store.Scalar("SELECT UniqueCode FROM clienthistory WHERE webUsername=@p0 AND webPassword=@p1 AND (@p2='' OR UniqueCode=@p2)",
                                      c("username"), c("password"), c("uniqueCode"))
                Return If(uc Is Nothing, Msg("Invalid username or password|0"), Account(uc, "Account found|1"))
            Case "ResetPassword"
                Dim pw As String = New Random().Next(100000, 999999).ToString()
                If Store.Exec("UPDATE clienthistory SET webPassword=@p3 WHERE UniqueCode=@p0 AND contactEmail=@p1 AND cUniqueCode=@p2",
                              s("UniqueCode"), s("email"), s("cUniqueCode"), pw) = 0 Then Return False
                Record(op, s("UniqueCode"), s("cUniqueCode"), s("email"), "Your new web password is " & pw, "", "", "", "", 0)
                Return True
            Case "forgottenPassword"
                Dim pw = Store.Scalar("SELECT webPassword FROM clienthistory WHERE webUsername=@p0 AND DOB=@p1 AND passwordHint=@p2",
                                      s("username"), s("DOB"), s("PassHint"))
                Return If(pw Is Nothing, "", "Username: " & s("username") & "  Password: " & pw)
            Case "check4dbNetRight"
                Dim a = Store.Row("SELECT CompanyName, dbNet FROM clienthistory WHERE UniqueCode=@p0", s("UniqueCode"))
                Return If(a Is Nothing, "dbnet|0||" & DbNetPrice & "|0", "dbnet|1|" & a("CompanyName").ToString() & "|" & DbNetPrice & "|" & a("dbNet"))
            Case "grantDBNetRight"
                Attempt(Function() Store.Exec(Sql(s("CenteralValue"))))
                Dim refused As String = Charge(s("UniqueCode"), DbNetPrice, "the DB-Net backup subscription")
                If refused <> "" Then Return refused
                Store.Exec("UPDATE clienthistory SET dbNet=1 WHERE UniqueCode=@p0", s("UniqueCode"))
                Return "DB-Net backup subscription is active|1"
            Case "UpdateContacts"
                Return UpdateContacts(p("smsDataset"), s("UniqueCode"))
            Case "xcheckUpdates"
                Dim ds = Store.Query("SELECT Version, FileBody, Message, FileName, ResellerNo, SqlScript FROM updates WHERE BundleName=@p0 AND Version>@p1 " & _
                                     "AND ResellerNo IN (0, @p2) ORDER BY Version", s("bundleName"), Val(s("BundleNumber")), Val(s("ResellerNumber")))
                responseMessage = If(ds.Tables(0).Rows.Count = 0, "No update is available, version " & s("BundleNumber") & " is the latest", "")
                Return ds
            Case "getResellerBill"
                Dim credit = Store.Scalar("SELECT smsQty FROM clienthistory WHERE UniqueCode=@p0", s("uniqueCode"))
                Return If(credit Is Nothing, "0|0|-0", credit & "|" & ResellerPrice & "|" & (CLng(credit) - ResellerPrice))
            Case "NewReseller"
                Return NewReseller(Obj(p, "smsNewReseller"))
            Case "getReseller"
                Dim r = Obj(p, "smsReseller")
                If r("isActivateClient") = "true" Then
                    Return Reseller(Store.Scalar("SELECT resellerCode FROM resellers WHERE resellerCode=@p0", CLng(Val(r("resellerCode")))), True)
                End If
                Return Reseller(Store.Scalar("SELECT resellerCode FROM resellers WHERE resellerCode=@p0 AND uniqueCode=@p1 AND webusername=@p2 AND Password=@p3",
                                             CLng(Val(r("resellerCode"))), r("uniqueCode"), r("webusername"), r("Password")), False)
            Case "AccountTransfer"
                Dim code = Store.Scalar("SELECT resellerCode FROM resellers WHERE uniqueCode=@p0 AND webusername=@p1 AND Password=@p2",
                                        s("rUniqueCode"), s("rUsername"), s("rPassword"))
                If code Is Nothing Then Return "Invalid reseller username or password|0"
                Dim qty As Long = Val(s("qtyTransfer"))
                If qty = 0 Then ' no credit moved: points the client (NewClient4Reseller) to this reseller
                    If Store.Exec("UPDATE clienthistory SET resellerNo=@p1 WHERE UniqueCode=@p0", s("cUniqueCode"), code) = 0 Then Return "This client was not found|0"
                    Return "The client now uses your reseller account|1"
                End If
                If CLng(Store.Scalar("SELECT count(*) FROM clienthistory WHERE UniqueCode=@p0 AND resellerNo=@p1", s("cUniqueCode"), code)) = 0 Then
                    Return "This client is not on your reseller account|0"
                End If
                If qty < 0 Then Return "Nothing to transfer|0"
                Dim refused As String = Charge(s("rUniqueCode"), qty, "this transfer")
                If refused <> "" Then Return refused
                Store.Exec("UPDATE clienthistory SET smsQty=smsQty+@p1 WHERE UniqueCode=@p0", s("cUniqueCode"), qty)
                Return "Transferred " & qty & " SMS unit(s)|1"
        End Select
        Throw New InvalidOperationException("Method not served: " & op)
    End Function

    ''' <summary>The SQL part of CenteralValue: what follows "|||" (before it is the obfuscated computer name).</summary>
    Function Sql(ByVal centeralValue As String) As String
        Dim i As Integer = centeralValue.IndexOf("|||")
        Return If(i < 0, centeralValue, centeralValue.Substring(i + 3))
    End Function

    ''' <summary>Runs f; Nothing when it fails (bad SQL is logged and answered as a failure).</summary>
    Function Attempt(Of T)(ByVal f As Func(Of T)) As Object
        Try
            Return f()
        Catch ex As Exception
            Console.WriteLine("SQL failed: " & ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>The members of a data-class parameter by local name.</summary>
    Function Obj(ByVal p As Dictionary(Of String, XmlElement), ByVal name As String) As Members
        Dim d As New Members
        If p.ContainsKey(name) Then
            For Each n As XmlNode In p(name).ChildNodes
                If TypeOf n Is XmlElement Then d(n.LocalName) = n.InnerText
            Next
        End If
        Return d
    End Function

    Function Msg(ByVal text As String) As Dictionary(Of String, Object)
        Return New Dictionary(Of String, Object) From {{"messageReport", text}}
    End Function

    Function Account(ByVal uc As Object, ByVal report As String) As Dictionary(Of String, Object)
        Dim d = Store.Row("SELECT UniqueCode AS uniqueCode, cUniqueCode, registeredVersion, IsReseller, " &
                          String.Join(", ", AccountMap.Select(Function(m) m.Split("="c)(1) & " AS " & m.Split("="c)(0))) &
                          " FROM clienthistory WHERE UniqueCode=@p0", uc)
        d("messageReport") = report
        Return d
    End Function

    Function ModifyRegistration(ByVal c As Members) As Dictionary(Of String, Object)
        Dim fresh As Boolean = c("freshRegistration") = "true"
        Dim uc As String = If(fresh, "", c("uniqueCode")), report As String
        If c("username") = "" OrElse c("password") = "" Then Return Msg("Username and password are required|0")
        If Store.Scalar("SELECT UniqueCode FROM clienthistory WHERE webUsername=@p0 AND UniqueCode<>@p1", c("username"), uc) IsNot Nothing Then
            Return Msg("The username " & c("username") & " is already taken|0")
        End If
        If fresh Then
            uc = NewCode()
            Store.Exec("INSERT INTO clienthistory (UniqueCode, cUniqueCode, dateStarted, renewedDate, expiryDate) " & _
                       "VALUES (@p0, @p1, date('now','localtime'), date('now','localtime'), date('now','localtime'))", uc, NewCode())
            Store.Exec("INSERT INTO clientsubhistory (UniqueCode, cUniqueCode, DateRegistered) SELECT UniqueCode, cUniqueCode, now() FROM clienthistory WHERE UniqueCode=@p0", uc)
            report = "Registration was successful|1"
            If c("isAccountActivation") = "true" Then Store.Exec("UPDATE oldaccounts SET moved=1 WHERE username=@p0 AND password=@p1", c("netUsername"), c("netPassword"))
        ElseIf Store.Scalar("SELECT UniqueCode FROM clienthistory WHERE UniqueCode=@p0 AND cUniqueCode=@p1", uc, c("cUniqueCode")) Is Nothing Then
            Return Msg("This account was not found on the server|0")
        Else
            report = "Account was updated successfully|1"
        End If
        For Each m As String In AccountMap.Where(Function(x) c.ContainsKey(x.Split("="c)(0)))
            Store.Exec("UPDATE clienthistory SET " & m.Split("="c)(1) & "=@p1 WHERE UniqueCode=@p0", uc, c(m.Split("="c)(0)))
        Next
        Return Account(uc, report)
    End Function

    Function NewCode() As String
        Dim r As New Random()
        Return r.Next(100000, 999999).ToString() & r.Next(100000, 999999).ToString()
    End Function

    Function Balance(ByVal uc As String, ByVal user As String, ByVal pw As String) As Dictionary(Of String, Object)
        Dim a = Store.Row("SELECT smsQty, registeredVersion, IsReseller, displayMessage, companyStatus FROM clienthistory " & _
                          "WHERE UniqueCode=@p0 AND webUsername=@p1 AND webPassword=@p2", uc, user, pw)
        If a Is Nothing Then
            Return New Dictionary(Of String, Object) From {{"reseller", 0}, {"BalanceMessage", "Account not found, check the web username and password|0"},
                {"showReseller", "0"}, {"MessageAlert", ""}, {"displayMessage", ""}, {"creditBalance", 0}, {"registeredVersion", 0}, {"freezeBundle", 0}, {"responseStatus", True}}
        End If
        Dim dormant As Boolean = Val(a("companyStatus")) = 0
        Return New Dictionary(Of String, Object) From {{"reseller", a("IsReseller")}, {"BalanceMessage", "Balance: " & a("smsQty") & " SMS unit(s)|0"},
            {"showReseller", a("IsReseller").ToString()}, {"MessageAlert", If(dormant, "This account has been made dormant by its provider", "")},
            {"displayMessage", a("displayMessage")}, {"creditBalance", a("smsQty")}, {"registeredVersion", a("registeredVersion")},
            {"freezeBundle", If(dormant, 1, 0)}, {"responseStatus", True}}
    End Function

    ''' <summary>Takes units of credit from the account; "" when done, else the refusal ("text|2").</summary>
    Function Charge(ByVal uc As String, ByVal units As Long, ByVal what As String) As String
        Dim credit = Store.Scalar("SELECT smsQty FROM clienthistory WHERE UniqueCode=@p0", uc)
        If credit Is Nothing Then Return "This account is not registered on the server|2"
        If units > CLng(credit) Then Return "Insufficient credit: " & what & " needs " & units & " SMS unit(s), the balance is " & credit & "|2"
        Store.Exec("UPDATE clienthistory SET smsQty=smsQty-@p1 WHERE UniqueCode=@p0", uc, units)
        Return ""
    End Function

    Function Send(ByVal op As String, ByVal uc As String, ByVal cuc As String, ByVal text As String, ByVal mobile As String, ByVal sender As String,
                  ByVal msgType As String, ByVal trans As String, ByVal host As String, ByVal sDate As String, ByVal expiry As String, ByVal sTime As String) As String
        Dim numbers As Integer = mobile.Split(","c).Count(Function(m) m.Trim() <> "")
        If text = "" OrElse numbers = 0 Then Return "No message or mobile number to send|0"
        Dim status = Store.Scalar("SELECT companyStatus FROM clienthistory WHERE UniqueCode=@p0 AND cUniqueCode=@p1", uc, cuc)
        If status Is Nothing Then Return "This account is not registered on the server|2"
        If Val(status) = 0 Then Return "This account has been made dormant by its provider|2"
        ' Units as the program counts them: 160 characters a part (153 from 300 characters on), times the numbers.
        Dim limit As Integer = If(text.Length >= 300, 153, 160)
        Dim units As Long = CLng(Math.Ceiling(text.Length / limit)) * numbers
        Dim refused As String = Charge(uc, units, "this message")
        If refused <> "" Then Return refused
        Record(op, uc, cuc, mobile, text, sender, msgType, trans, host, units)
        If op <> "scheduleMessage" Then Return "Message sent to " & numbers & " number(s)|1"
        Store.Exec("INSERT INTO schedules (UniqueCode, cUniqueCode, TransCode, sDate, sTime, DateSaved, TimeSaved, Message, Mobile, alphaTag, Status, " & _
                   "expiryDate, MsgType, dateModified, HostComputer) VALUES (@p0, @p1, @p2, @p3, @p4, date('now','localtime'), time('now','localtime'), " & _
                   "@p5, @p6, @p7, 'pending', @p8, @p9, now(), @p10)", uc, cuc, trans, sDate, sTime, text, mobile, sender, expiry, msgType, host)
        For Each m As String In mobile.Split(","c).Where(Function(x) x.Trim() <> "")
            Store.Exec("INSERT INTO schedulessystem (TransCode, UniqueCode, Mobile, Status) VALUES (@p0, @p1, @p2, 'pending')", trans, uc, m.Trim())
        Next
        Return "Message scheduled for " & sDate & " " & sTime & "|1"
    End Function

    Sub Record(ByVal op As String, ByVal uc As String, ByVal cuc As String, ByVal mobile As String, ByVal text As String, ByVal sender As String,
               ByVal msgType As String, ByVal trans As String, ByVal host As String, ByVal units As Long)
        Store.Exec("INSERT INTO outbox (Method, UniqueCode, cUniqueCode, Mobile, Message, SenderName, MsgType, TransCode, HostComputer, Units, DateSent) " & _
                   "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, now())", op, uc, cuc, mobile, text, sender, msgType, trans, host, units)
    End Sub

    Function NewReseller(ByVal r As Members) As Dictionary(Of String, Object)
        Dim uc As String = r("uniqueCode"), report As String
        If Store.Scalar("SELECT UniqueCode FROM clienthistory WHERE UniqueCode=@p0", uc) Is Nothing Then Return Msg("This account was not found on the server|0")
        Dim code = Store.Scalar("SELECT resellerCode FROM resellers WHERE uniqueCode=@p0", uc)
        If r("freshRegistration").ToLower() = "true" Then
            If code IsNot Nothing Then Return Msg("This account already has a reseller package|0")
            Dim refused As String = Charge(uc, ResellerPrice, "the reseller package")
            If refused <> "" Then Return Msg(refused)
            Store.Exec("INSERT INTO resellers (uniqueCode) VALUES (@p0)", uc)
            code = Store.Scalar("SELECT resellerCode FROM resellers WHERE uniqueCode=@p0", uc)
            Store.Exec("UPDATE clienthistory SET IsReseller=1 WHERE UniqueCode=@p0", uc)
            report = "Reseller package registered|1"
        ElseIf code Is Nothing Then
            Return Msg("This account has no reseller package|0")
        Else
            report = "Reseller details updated|1"
        End If
        If r.ContainsKey("ptqty") AndAlso r.ContainsKey("ptamt") Then ' price tiers are kept lowest quantity first, whatever order the form sends
            Dim qty As String() = r("ptqty").Split(","c), amt As String() = r("ptamt").Split(","c)
            Dim order = Enumerable.Range(0, Math.Min(qty.Length, amt.Length)).OrderBy(Function(i) Val(qty(i))).ToArray()
            r("ptqty") = String.Join(",", order.Select(Function(i) qty(i))) : r("ptamt") = String.Join(",", order.Select(Function(i) amt(i)))
        End If
        If r.ContainsKey("showResellerModule") Then r("showResellerModule") = If(r("showResellerModule").ToLower() = "true" OrElse r("showResellerModule") = "1", "1", "0")
        For Each m As String In ResellerMembers
            If r.ContainsKey(m) AndAlso (m <> "Password" OrElse r(m) <> "") Then Store.Exec("UPDATE resellers SET " & m & "=@p1 WHERE resellerCode=@p0", code, r(m))
        Next
        Dim d = Reseller(code, False)
        d("messageReport") = report
        Return d
    End Function

    ''' <summary>A reseller package as ResellerManagement; a client pointed at it (activate) does not get its password.</summary>
    Function Reseller(ByVal code As Object, ByVal activate As Boolean) As Dictionary(Of String, Object)
        If code Is Nothing Then Return Msg(If(activate, "No reseller package was found for this code|0", "Invalid reseller username or password|0"))
        Dim d = Store.Row("SELECT * FROM resellers WHERE resellerCode=@p0", code)
        If activate Then d.Remove("Password")
        d("messageReport") = "Reseller details found|1"
        Return d
    End Function

    ''' <summary>DB-Net upload: tables named table!!!i of addressgroup/addressbook rows, the queue sysID last in each row;
    ''' answers the comma list of queue sysIDs stored. Needs the DB-Net subscription.</summary>
    Function UpdateContacts(ByVal el As XmlElement, ByVal uc As String) As String
        If Val(Store.Scalar("SELECT dbNet FROM clienthistory WHERE UniqueCode=@p0", uc)) <> 1 Then Return ""
        Dim ds As New DataSet
        ds.ReadXmlSchema(New XmlNodeReader(el.GetElementsByTagName("schema", "http://www.w3.org/2001/XMLSchema")(0)))
        ds.ReadXml(New XmlNodeReader(el.GetElementsByTagName("diffgram", "urn:schemas-microsoft-com:xml-diffgram-v1")(0)), XmlReadMode.DiffGram)
        Dim done As New List(Of String)
        For Each t As DataTable In ds.Tables
            Dim name As String = t.TableName.Split({"!!!"}, StringSplitOptions.None)(0).ToLower()
            If name <> "addressgroup" AndAlso name <> "addressbook" Then Continue For
            Dim cols = Store.Columns(name)
            Dim use = t.Columns.Cast(Of DataColumn)().Where(Function(c) cols.Contains(c.ColumnName) AndAlso Not c.ColumnName.ToLower().StartsWith("sysid")).ToList()
            For Each r As DataRow In t.Rows
                Store.Exec("DELETE FROM " & name & " WHERE UniqueCode=@p0 AND cUniqueCode=@p1 AND TransCode=@p2", r("UniqueCode"), r("cuniquecode"), r("TransCode"))
                Store.Exec("INSERT INTO " & name & " (" & String.Join(",", use.Select(Function(c) c.ColumnName)) & ") VALUES (" &
                           String.Join(",", use.Select(Function(c, i) "@p" & i)) & ")", use.Select(Function(c) r(c)).ToArray())
                If Not done.Contains(r(t.Columns.Count - 1).ToString()) Then done.Add(r(t.Columns.Count - 1).ToString())
            Next
        Next
        Return String.Join(",", done)
    End Function

    ''' <summary>An old-version account not yet moved, its fields joined by "||||"; Nothing when there is none.</summary>
    Function OldAccount(ByVal user As String, ByVal pw As String) As String
        Dim a = Store.Row("SELECT " & String.Join(", ", OldAccountFields) & " FROM oldaccounts WHERE username=@p0 AND password=@p1 AND moved=0", user, pw)
        Return If(a Is Nothing, Nothing, String.Join("||||", a.Values))
    End Function

    ' ---- for tests only (Program.vb: /test/credit, /test/sent, /test/oldaccount) ----
    Sub AddOldAccount(ByVal q As Specialized.NameValueCollection)
        Store.Exec("INSERT INTO oldaccounts (" & String.Join(", ", OldAccountFields) & ") VALUES (" &
                   String.Join(", ", OldAccountFields.Select(Function(f, i) "@p" & i)) & ")", OldAccountFields.Select(Function(f) q(f)).ToArray())
    End Sub

    Function GiveCredit(ByVal uc As String, ByVal qty As Long, ByVal version As String) As String
        If Store.Exec("UPDATE clienthistory SET smsQty=smsQty+@p1 WHERE UniqueCode=@p0", uc, qty) = 0 Then Return ""
        If version <> "" Then Store.Exec("UPDATE clienthistory SET registeredVersion=@p1 WHERE UniqueCode=@p0", uc, Val(version))
        Return Store.Scalar("SELECT smsQty FROM clienthistory WHERE UniqueCode=@p0", uc).ToString()
    End Function

    Function Sent(ByVal uc As String) As String
        Dim sw As New StringWriter
        Store.Query("SELECT * FROM outbox WHERE @p0 IS NULL OR @p0='' OR UniqueCode=@p0 ORDER BY sysID", uc).WriteXml(sw, XmlWriteMode.WriteSchema)
        Return sw.ToString()
    End Function
End Module

''' <summary>Members of a request's data class; a member the request leaves out reads as "".</summary>
Public Class Members
    Inherits Dictionary(Of String, String)
    Default Public Shadows Property Item(ByVal key As String) As String
        Get
            Return If(ContainsKey(key), MyBase.Item(key), "")
        End Get
        Set(ByVal value As String)
            MyBase.Item(key) = value
        End Set
    End Property
End Class
