Imports System.Net
Imports System.Net.NetworkInformation
Imports Microsoft.Win32
Imports VB = Microsoft.VisualBasic
Imports System.IO
Imports System.Management
Imports System.Text
Imports System.Runtime.CompilerServices
Imports System.Net.Sockets
Imports System.DirectoryServices
Imports System.ComponentModel
Imports System.Security.Cryptography

<SerializableAttribute()> _
Partial Public Class NorvinixFunctions

    ''' <summary>
    ''' Path to the database file, kept by the instance for callers in the same assembly.
    ''' </summary>
    Friend DbPath As String = ""
    Friend SerialNoRow As Boolean = False
    Friend PicPath As String = ""
    ''' <summary>
    ''' Row index of the last clicked grid row; Long so that large row counts fit.
    ''' </summary>
    Friend RowClickedAt As Long = 0
    Private TotalDownload As Short = 0
    Private CountingDownload As Short = 0
    Dim _CommandText As String
    Private _CancelProcess As Boolean
    Dim _frm As Control
    Dim txt As New Control
    Dim SQL As String = ""
    Dim dev1 As String = ""
    Dim dev2 As String = ""
    Dim dest As String = ""
    Dim SourceF As String = ""
    Dim LoginLenght As Short = 0
    Dim ATTP(5) As String
    Dim DoItOnce As Boolean = False
    Private _ShowGridFillStatus As Boolean = False
    Private _ProcessStatus As String = ""
    Dim dataUploadStarted As Boolean
    Public DontShowProgressBar As Boolean
    Private NoTried As Short
    ''' <summary>
    ''' Declared WithEvents so the class can handle events raised by this WebProcessors instance.
    ''' </summary>
    Private WithEvents smsControlTool As New WebProcessors
    Dim balanceControl As Control
    Dim balancebtn As Control
    Friend NetUploadStarted As Boolean
    Friend showFormProcess As Boolean
    Dim IsThreadWorking As Boolean
    Dim frww As New SendSMSProcess
    ''' <summary>
    ''' Clears the SQL text and the two dev buffers, so the next build of a statement starts from
    ''' empty strings.
    ''' </summary>
    Public Sub MakeNext()
        SQL = ""
        dev1 = ""
        dev2 = ""
    End Sub


    <Category("Norvinix"), Description("Allows display of progress information as data are populated into the grid")> _
        <DefaultValue(0)> _
        Public Property ShowGridFillStatus() As Boolean
        Get
            Return _ShowGridFillStatus
        End Get
        Set(ByVal value As Boolean)
            _ShowGridFillStatus = value
        End Set
    End Property

    <Category("Norvinix")> _
        <DefaultValue(0)> _
        <Description("Control used to display counting")> _
        Public Property frm() As Control
        Get
            Return _frm
        End Get
        Set(ByVal value As Control)
            _frm = value
        End Set
    End Property

    <Category("Norvinix")> _
        <DefaultValue(0)> _
        <Description("Connection String to the database")> _
        Public Property ConnectionString() As String
        Get
            ' The value is held in CLVar rather than in this instance, so reading it here returns
            ' whatever CLVar._ConnectionString currently holds, even if another part of the
            ' program set it.
            Return CLVar._ConnectionString
        End Get
        Set(ByVal value As String)
            CLVar._ConnectionString = value
        End Set
    End Property

    <Category("Norvinix")> _
        <DefaultValue(0)> _
        <Description("Cancel grid generation which has started")> _
        Public Property CancelProcess() As Boolean
        Get
            Return _CancelProcess
        End Get
        Set(ByVal value As Boolean)
            _CancelProcess = value
        End Set
    End Property

    <Description("Command Text needed to be executed by the SQL"), Category("Norvinix")> _
        <DefaultValue(0)> _
        Public Property CommandText() As String
        Get
            Return _CommandText
        End Get
        Set(ByVal value As String)
            _CommandText = value
        End Set
    End Property

    <Category("Norvinix")> _
        <DefaultValue(0)> _
        <Description("Describes the status of program processes")> _
    Public Property ProcessStatus(Optional ByVal ErrorValue As String = "") As String
        Get
            Return _ProcessStatus
        End Get
        Set(ByVal value As String)
            _ProcessStatus = value
            ' Only a non-blank status is passed to GrabError, so setting "" or spaces clears the
            ' status without logging anything.
            If value.Trim <> "" Then
                GrabError(value, "Norvinix General Function:::" & ErrorValue)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Turns any string that IsDate accepts into epoch milliseconds via DateTimeToEpoch and returns
    ''' it as text; an empty or unparsable input gives "".
    ''' </summary>
    Private Function ReStructureDate(ByVal sdateraw As String) As String
        Try
            If sdateraw = "" Or IsDate(sdateraw) = False Then Return ""

            Dim dt As DateTime = CDate(sdateraw)
            Return DateTimeToEpoch(dt)

        Catch ex As Exception
            Return ""
        End Try


    End Function
    ''' <summary>
    ''' Reads the whole file into memory and returns its Base64 text, which is also written to
    ''' encodedData; a null or empty path returns "" and leaves encodedData unchanged.
    ''' </summary>
    Public Function Base64Encode(filepath As String, ByRef encodedData As String) As String
        Try
            If Not String.IsNullOrEmpty(filepath) Then
                Dim data As Byte()
                Using fs As New FileStream(filepath, FileMode.Open, FileAccess.Read)
                    ' The array has exactly one slot per file byte; the upper bound is Length - 1
                    ' because VB array bounds are inclusive.
                    data = New Byte(fs.Length - 1) {}
                    fs.Read(data, 0, Convert.ToInt32(fs.Length))
                    fs.Close()
                End Using
                ' InsertLineBreaks breaks the output every 76 characters; FromBase64String in
                ' Base64Decode skips those breaks, so the two methods round-trip.
                encodedData = System.Convert.ToBase64String(data, Base64FormattingOptions.InsertLineBreaks)
                Return encodedData

            End If
            Return ""
        Catch ex As Exception
            Return ""
        End Try
    End Function


    ''' <summary>
    ''' Writes the decoded bytes to Outputfilepath, replacing any existing file; bad Base64 or an
    ''' I/O error returns False.
    ''' </summary>
    Public Function Base64Decode(Outputfilepath As String, encodedData As String) As Boolean

        Try
            ' With a null or empty path nothing is decoded or written, yet the method still
            ' returns True.
            If Not String.IsNullOrEmpty(Outputfilepath) Then
                Dim data As Byte() = Convert.FromBase64String(encodedData)
                Using stream As New FileStream(Outputfilepath, FileMode.Create, FileAccess.Write, FileShare.None)
                    stream.Write(data, 0, data.Length)

                    stream.Close()
                End Using

            End If
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' UTF-8 is used so non-ASCII text survives; stringBase64Decode reverses this.
    ''' </summary>
    Public Function Base64Encode(plainText As String) As String
        Try
            Return Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(plainText))

        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Decodes Base64 as UTF-8 text by counting the characters first and then filling a buffer of
    ''' exactly that size; invalid Base64 returns "".
    ''' </summary>
    Function stringBase64Decode(ByVal data As String) As String
        Try
            Dim encoder As New System.Text.UTF8Encoding()
            Dim utf8Decode As System.Text.Decoder = encoder.GetDecoder()

            Dim todecode_byte As Byte() = Convert.FromBase64String(data)
            Dim charCount As Integer = utf8Decode.GetCharCount(todecode_byte, 0, todecode_byte.Length)
            Dim decoded_char As Char() = New Char(charCount - 1) {}
            utf8Decode.GetChars(todecode_byte, 0, todecode_byte.Length, decoded_char, 0)
            Dim decodedData As New [String](decoded_char)
            Return decodedData
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Returns the MD5 digest as 32 lowercase hex characters, two per byte via "x2".
    ''' </summary>
    Public Function MD5Encryptor(ByVal stxt As String) As String

        Dim hash As Byte()


        Dim str As New MD5CryptoServiceProvider
        ' ASCII encoding turns every non-ASCII character into "?" before hashing, so inputs that
        ' differ only in such characters produce the same hash.
        hash = str.ComputeHash(System.Text.Encoding.ASCII.GetBytes(stxt))
        Dim result As String = ""
        Dim b As Byte
        For Each b In hash
            result += b.ToString("x2")
        Next
        Return result

    End Function


    ''' <summary>
    ''' Returns milliseconds since 1970-01-01 by appending zeros to the text form of TotalSeconds
    ''' until it is 13 characters long; lst sets how many zeros are added for each length of that
    ''' text.
    ''' </summary>
    Public Function DateTimeToEpoch(ByVal DateTimeValue As DateTime) As Long

        Try

            Dim epochStart As New DateTime(1970, 1, 1)
            ' Storing the Double in a String makes the length tests below count its digits, plus a
            ' sign or decimal point if present.
            Dim sngl As String = DateTimeValue.Subtract(epochStart).TotalSeconds
            Dim lst As Short = 1
            If sngl.Length <= 7 Then
                lst += 6
            ElseIf sngl.Length < 9 Then
                lst += 2
            ElseIf sngl.Length < 10 Then
                If Val(sngl) < 0 And sngl.Length = 9 Then
                    lst += 4
                Else
                    lst += 1
                End If
            ElseIf sngl.Length < 11 Then
                lst = 1
            Else
                lst -= 1
            End If
            If sngl.Length < 13 Then
                Dim tng As Short = 13 - sngl.Length
                Dim strText As String = ""
                For x As Short = 0 To tng - lst
                    strText &= "0"
                Next
                Return CLng(sngl + strText)
            End If
            ' Text already 13 or more characters long is not padded; the exact millisecond count
            ' is floored instead.
            Return CLng(Math.Floor(DateTimeValue.Subtract(epochStart).TotalMilliseconds))

        Catch ex As OverflowException
            ' Only an overflow is turned into -1; any other exception reaches the caller.
            Return -1
        End Try


    End Function


    ''' <summary>
    ''' Reads the first 8 to 10 characters of an epoch value as seconds, so a 13-digit millisecond
    ''' value loses its last three digits. The result is the DateTime converted to text, or
    ''' "0000-00-00" when parsing fails.
    ''' </summary>
    Public Function toEpochDate(ByVal sDateLong As String, Optional ByVal toMySQLDate As Boolean = False) As String
        Try
            Dim vLen As Short = 10
            ' Example: "1577836800000" has 13 characters, so vLen = 10, Left gives "1577836800",
            ' and adding that many seconds gives 2020-01-01.
            If sDateLong.Length <= 11 Then
                vLen = 8
            ElseIf sDateLong.Length < 13 Then
                vLen = 9
            Else
                vLen = 10
            End If
            Dim sLt As String = sDateLong
            Dim sLong As Long = CLng(Val(VB.Left(sLt, vLen)))
            Dim epochStart As New DateTime(1970, 1, 1)
            Dim rDate As DateTime
            ' A negative value has a leading "-", so it is read again with a longer prefix to keep
            ' the same number of digits.
            If sLong < 0 Then
                If sDateLong.Length <= 13 Then
                    vLen = 10
                ElseIf sDateLong.Length < 15 Then
                    vLen = 11
                Else
                    vLen = 12
                End If
                Dim nLong As Long = CLng(Val(VB.Left(sLt, vLen)))
                rDate = epochStart.AddSeconds(nLong)
            Else
                rDate = epochStart.AddSeconds(sLong)
            End If
            Return rDate
        Catch ex As Exception

            Return "0000-00-00"


        End Try
    End Function


    ''' <summary>
    ''' Asks the web service for updates. For each returned row it may write a Base64 payload to
    ''' disk and run a database statement. Row names are collected into globalNetsysID and row
    ''' messages into filepathDownload.
    ''' </summary>
    Sub check4Update()
        Try
            Dim soapobject As xsmsblast.mitatiasmsBlast = GenTool.MakeSoapLink()
            Dim filepathToDownload As String = ""
            Dim ds As DataSet
            ds = soapobject.xcheckUpdates(UniqueCode, filepathToDownload, BlastVersion, ResellerPackage, "sms")
            ' With no rows, filepathDownload takes the value of filepathToDownload after the
            ' service call.
            If ds Is Nothing OrElse ds.Tables(0).Rows.Count < 1 Then
                filepathDownload = filepathToDownload
                Exit Sub
            End If

            Dim tmcheck, vername, expir, Trg1, dbquery, msglist As String
            tmcheck = ""
            vername = ""
            expir = ""
            Trg1 = ""
            dbquery = ""
            msglist = ""
            globalNetsysID = ""
            Dim dr As DataRow
            For inte As Integer = 0 To ds.Tables(0).Rows.Count - 1
                dr = ds.Tables(0).Rows(inte)
                ' Column 0 fills both the numeric newBlastVersion, read through Val, and the text
                ' name; after the loop newBlastVersion holds the last row's value.
                newBlastVersion = IIf(dr.IsNull(0), 0, Val(dr(0)))
                vername = IIf(dr.IsNull(0), "", dr(0))
                tmcheck = IIf(dr.IsNull(1), "", dr(1))
                expir = IIf(dr.IsNull(2), "", dr(2))
                Trg1 = IIf(dr.IsNull(3), "", dr(3))
                ' Column 1 is the Base64 payload, column 2 a message, column 3 the target file
                ' name and column 5 the SQL; column 4 is not read here.
                dbquery = IIf(dr.IsNull(5), "", dr(5))
                If msglist = "" Then
                    msglist = expir
                Else
                    msglist &= "," & expir
                End If
                If tmcheck <> "" Then
                    ' The target name is resolved under the updates folder; a name that resolves
                    ' outside it becomes "", and then no file is written.
                    Trg1 = UpdateFilePath(Trg1)
                    If Trg1 <> "" Then
                        ' Creates the target's folder first, because FileMode.Create in
                        ' Base64Decode does not create missing folders.
                        Directory.CreateDirectory(Path.GetDirectoryName(Trg1))
                        Base64Decode(Trg1, tmcheck)
                    End If
                End If
                If Trim(dbquery) <> "" Then
                    ExecuteDatabase(dbquery, False)

                End If
                If globalNetsysID = "" Then
                    globalNetsysID = vername
                Else
                    globalNetsysID &= "," & vername
                End If
                dr = Nothing
                ' Lets the UI process pending messages between rows, since decoding and SQL can
                ' take a while.
                Application.DoEvents()
            Next
            filepathDownload = msglist
            filepathDownloadA = msglist
        Catch ex As Exception
            ' Any failure, including a DataSet without tables, replaces the result text with this
            ' message.
            filepathDownload = "Internection failed,please try again"
        End Try
    End Sub

    Private Function UpdateFilePath(ByVal fileName As String) As String
        Try
            Dim baseDir As String = Path.GetFullPath(Path.Combine(Application.StartupPath, "updates")).TrimEnd(Path.DirectorySeparatorChar)
            Dim target As String = Path.GetFullPath(Path.Combine(baseDir, fileName))
            ' Adding the separator before the test rejects the folder itself and sibling folders
            ' whose names start the same; for example "..\x.dll" resolves to StartupPath\x.dll and
            ' is rejected.
            If target.StartsWith(baseDir & Path.DirectorySeparatorChar, StringComparison.OrdinalIgnoreCase) Then
                Return target
            End If
        Catch ex As Exception
        End Try
        Return ""
    End Function
    Public Function ValidateEmail(ByVal emailaddress As String) As Boolean
        Dim memailaddress() As String = emailaddress.Split("@"c)
        If memailaddress.Length <= 1 Then Return False
        If memailaddress(0) = "" Or memailaddress(1) = "" Then Return False
        memailaddress = memailaddress(1).Split("."c)
        If memailaddress.Length <= 1 Then Return False
        If memailaddress(0) = "" Or memailaddress(1) = "" Then Return False
        Return True
    End Function

    ''' <summary>
    ''' Builds a service proxy for the given URL, or CLVar.ConnectionPathWeb when none is given;
    ''' Discover fails when the address cannot be reached, and then Nothing is returned.
    ''' </summary>
    Function xsmsBlastLink(Optional ByVal soapAddress As String = "") As xsmsblast.mitatiasmsBlast
        Try
            If soapAddress = "" Then soapAddress = CLVar.ConnectionPathWeb
            Dim soapobject As New xsmsblast.mitatiasmsBlast
            soapobject.Url = soapAddress
            ' 3600000 ms is one hour, enough for long transfers.
            soapobject.Timeout = 3600000
            soapobject.Discover()
            Return soapobject
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns only the first resolved address as text; a failed lookup gives "".
    ''' </summary>
    Public Function getIPAddresses(ByVal server As String) As String
        Try
            Dim ipHost As IPHostEntry = Dns.Resolve(server)
            Dim ipAddr As IPAddress = ipHost.AddressList(0)
            Return ipAddr.ToString()
        Catch ex As Exception
            Return ""
        End Try

    End Function
    ''' <summary>
    ''' Lists the computers in each domain or workgroup seen by the WinNT directory provider as one
    ''' semicolon-separated string.
    ''' </summary>
    Public Function GetNetworkComputers() As String
        Dim MyDirectoryEntry As New DirectoryEntry()
        Dim netList As String = ""
        Try

            MyDirectoryEntry.Path = "WinNT:"
            For Each Domain As DirectoryEntry In MyDirectoryEntry.Children
                Dim TreeNode As New TreeNode(Domain.Name)
                Select Case Domain.SchemaClassName
                    Case "Domain"
                        Dim DomainNode As New TreeNode(Domain.Name)
                        Using NetworkEntry As New DirectoryEntry()
                        NetworkEntry.Path = "WinNT://" & Domain.Name
                        For Each ComputersADs As DirectoryEntry In NetworkEntry.Children
                            Dim ComputerNode As New TreeNode(ComputersADs.Name)
                            Select Case ComputersADs.SchemaClassName
                                Case "Computer"
                                    DomainNode.Nodes.Add(ComputerNode)
                                    netList &= ComputersADs.Name & ";"
                            End Select
                            ComputersADs.Dispose()
                        Next
                        End Using
                End Select
                Domain.Dispose()
            Next
            ' Removes the trailing ";", so "PC1;PC2;" becomes "PC1;PC2".
            If netList.Length > 2 Then
                netList = netList.Substring(0, netList.Length - 1)
            End If

        Catch ex As Exception
            ' On failure the names gathered before the error are still returned; Finally disposes
            ' the root entry either way.
            Return (netList)
        Finally
            MyDirectoryEntry.Dispose()
            MyDirectoryEntry = Nothing
        End Try
        Return (netList)

    End Function

    ''' <summary>
    ''' Percent-encodes a fixed set of ASCII punctuation and spaces, one Replace call per character;
    ''' letters, digits and other characters pass through unchanged.
    ''' </summary>
    Function Convert2PercentageFormat(ByVal PercentFormart As String) As String
        Dim strReturn As String
        Convert2PercentageFormat = PercentFormart
        strReturn = PercentFormart
        ' replace "%" with the code %25
        strReturn = Replace(strReturn, "%", "%25")
        ' replace "!" with the code %21
        strReturn = Replace(strReturn, "!", "%21")
        ' replace " " with the code %20
        strReturn = Replace(strReturn, " ", "%20")
        ' replace "*" with the code %2A
        strReturn = Replace(strReturn, "*", "%2A")
        ' replace "(" with the code %28
        strReturn = Replace(strReturn, "(", "%28")
        ' replace ")" with the code %29
        strReturn = Replace(strReturn, ")", "%29")
        ' replace ";" with the code %3B
        strReturn = Replace(strReturn, ";", "%3B")
        ' replace ":" with the code %3A
        strReturn = Replace(strReturn, ":", "%3A")
        ' replace "@" with the code %40
        strReturn = Replace(strReturn, "@", "%40")
        ' replace "&" with the code %26
        strReturn = Replace(strReturn, "&", "%26")
        ' replace "=" with the code %3D
        strReturn = Replace(strReturn, "=", "%3D")
        ' replace "+" with the code %2B
        strReturn = Replace(strReturn, "+", "%2B")
        ' replace "$" with the code %24
        strReturn = Replace(strReturn, "$", "%24")
        ' replace "," with the code %2C
        strReturn = Replace(strReturn, ",", "%2C")
        ' replace "/" with the code %2F
        strReturn = Replace(strReturn, "/", "%2F")
        ' replace "?" with the code %3F
        strReturn = Replace(strReturn, "?", "%3F")
        ' replace "#" with the code %23
        strReturn = Replace(strReturn, "#", "%23")
        ' replace "[" with the code %5B
        strReturn = Replace(strReturn, "[", "%5B")
        ' replace "]" with the code %5D
        strReturn = Replace(strReturn, "]", "%5D")
        ' replace "<" with the code %3C
        strReturn = Replace(strReturn, "<", "%3C")
        ' replace ">" with the code %3E
        strReturn = Replace(strReturn, ">", "%3E")
        ' replace "~" with the code %7E
        strReturn = Replace(strReturn, "~", "%7E")
        ' replace "." with the code %2E
        strReturn = Replace(strReturn, ".", "%2E")
        ' replace "{" with the code %7B
        strReturn = Replace(strReturn, "{", "%7B")
        ' replace "}" with the code %7D
        strReturn = Replace(strReturn, "}", "%7D")
        ' replace "|" with the code %7C
        strReturn = Replace(strReturn, "|", "%7C")
        ' replace "\" with the code %5C
        strReturn = Replace(strReturn, "\", "%5C")
        ' replace "-" with the code %2D
        strReturn = Replace(strReturn, "-", "%2D")
        ' replace "_" with the code %5F
        strReturn = Replace(strReturn, "_", "%5F")
        ' replace "`" with the code %60
        strReturn = Replace(strReturn, "`", "%60")
        ' replace "^" with the code %5E
        strReturn = Replace(strReturn, "^", "%5E")
        ' Example: "a b%" becomes "a%20b%25".
        Convert2PercentageFormat = strReturn
    End Function
    ''' <summary>
    ''' Starts the file or URL through Process.Start; True means the start call did not throw.
    ''' </summary>
    Public Function OpenUrFile(ByVal FileName As String) As Boolean
        Try
            Process.Start(FileName)
            Return True
        Catch
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Tries an IPv4 TCP connection to Host:port and reports whether it connected; a refused
    ''' connection, an unknown host or a timeout gives False.
    ''' </summary>
    Public Function CheckConnection(ByVal Host As String, ByVal port As Integer) As Boolean
        Try
            Dim bRet As Boolean = False
            Using oSocket As New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)

                oSocket.Connect(Host, port)
                bRet = oSocket.Connected

                oSocket.Close()
            End Using

            Return bRet
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns True only when one ping gets a successful reply; a blank address skips the ping and
    ''' returns the default False.
    ''' </summary>
    Private Shared Function IsInternetConnected(ByVal Address As String) As Boolean
        If Address.Trim.Length > 0 Then
            Try
                Dim Pinger As New Ping()
                Dim Reply As PingReply = Pinger.Send(Address)
                Return (Reply.Status = IPStatus.Success)
            Catch PingException As PingException
                Return False
            End Try
        End If
    End Function
    ''' <summary>
    ''' Hands the download to CustomBrowser.GetWebpage and turns any exception into "".
    ''' </summary>
    Function StringFromURLhttps(ByVal URL As String) As String
        Try

            Dim cstmBrowser As New CustomBrowser
            Return cstmBrowser.GetWebpage(URL)
        Catch
            Return ""
        End Try

    End Function
    ''' <summary>
    ''' Opens the URL with the current Windows credentials; the caller owns the returned stream and
    ''' must dispose it, and errors reach the caller.
    ''' </summary>
    Private Shared Function StreamFromURL(ByVal URL As String) As IO.Stream
        Dim wc As New WebClient()
        wc.UseDefaultCredentials = True
        Return wc.OpenRead(URL)
    End Function
    ''' <summary>
    ''' NoOptimization and NoInlining keep the JIT from inlining or optimizing this method.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoOptimization Or MethodImplOptions.NoInlining)> _
    Function getOSVersion() As Boolean
        Try

            'check for the 32 or 64  bit windows 
            Dim oss32or64 As Boolean = False
            Dim addedText As String = "Running in a "
            ' Returns True when any loaded assembly's path contains "framework64", which is where
            ' the 64-bit .NET Framework keeps its assemblies.
            For Each asm As Reflection.Assembly In My.Application.Info.LoadedAssemblies
                If asm.Location.ToLower.Contains("framework64") Then
                    Return True
                End If
            Next
            Return False

        Catch ex As Exception
            ' Exit Function returns the default False when reading an assembly's location throws.
            Exit Function
        End Try


    End Function


End Class
