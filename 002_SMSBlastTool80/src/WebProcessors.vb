Imports System.Web.Services
Imports SMS_Blast_Tool_8._0.xsmsblast

''' <summary>
''' Each operation runs its SOAP call on a worker thread. A Windows Forms timer, ticking on the UI
''' thread, polls a busy flag and raises the result event there once the flag clears.
''' </summary>
Public Class WebProcessors
    Inherits mitatiasmsBlast

    Event eventMsgBalanceResponse(ByVal XBalResp As BalanceResponse)
    Event eventResponsegetRouteDs(ByVal xdataset As DataSet)
    Event eventBlastResponseMessage(ByVal msgResponse As String)
    Event eventGetAccountDetails(ByVal gAccdetails As xsmsblast.ClientManagement)

    Dim WithEvents tmGetRoute As System.Windows.Forms.Timer = New System.Windows.Forms.Timer
    Dim WithEvents tmBlaster As System.Windows.Forms.Timer = New System.Windows.Forms.Timer
    Dim WithEvents tmGetBalance As System.Windows.Forms.Timer = New System.Windows.Forms.Timer
    Dim WithEvents tmgetAccountDetails As System.Windows.Forms.Timer = New System.Windows.Forms.Timer

    Dim tmStarted As Boolean
    Dim tmBlasterStarted As Boolean
    Dim tmGetBalStarted As Boolean
    Dim tmgetAccountStarted As Boolean

    Dim dsGetRoute As DataSet

    ''' <summary>
    ''' Copies the endpoint URL from a new link. When no link can be made, this instance is disposed
    ''' and False is returned.
    ''' </summary>
    Function makeSettings() As Boolean
        Try

            Dim SoapLinkModule As xsmsblast.mitatiasmsBlast
            SoapLinkModule = CLVar.GenTool.MakeSoapLink


            If SoapLinkModule Is Nothing Then
                Me.Dispose()
                Return False
            End If

            Me.Url = SoapLinkModule.Url
            Return True

        Catch ex As Exception
            Return False
        End Try
    End Function

#Region "Send And receive SMS"
#Region "Get Route"
    Public Sub tdGetRoute()
        ' The tick runs on the UI thread and cannot fire before this method returns, so setting
        ' the flag after Start is not too late.
        tmGetRoute.Start()
        tmStarted = True
        Dim xdgetroute = New Threading.Thread(AddressOf xGetRoute)
        xdgetroute.Start()
    End Sub

    Private Sub xGetRoute()
        Try
            If makeSettings() = False Then
                dsGetRoute = Nothing
                Exit Sub
            End If
            dsGetRoute = getRoute()
        Catch ex As Exception
            dsGetRoute = Nothing
        Finally
            ' Cleared in Finally so the tick always reports, passing Nothing after a settings
            ' failure or an exception.
            tmStarted = False
        End Try
    End Sub

    Private Sub tmGetRoute_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmGetRoute.Tick
        Try
            If Not tmStarted Then
                tmGetRoute.Stop()
                RaiseEvent eventResponsegetRouteDs(dsGetRoute)
            End If
        Catch ex As Exception

        End Try
    End Sub

#End Region
#Region "GetBalance"
    Dim _UniqueCode As String
    Public Property uniqueCode() As String
        Get
            Return _UniqueCode
        End Get
        Set(ByVal value As String)
            _UniqueCode = value
        End Set
    End Property

    Dim _username As String
    Public Property username() As String
        Get
            Return _username
        End Get
        Set(ByVal value As String)
            _username = value
        End Set
    End Property

    Dim _Password As String
    Public Property Password() As String
        Get
            Return _Password
        End Get
        Set(ByVal value As String)
            _Password = value
        End Set
    End Property


    Public Sub tdGetBalanceExtra()
        tmGetBalance.Start()
        tmGetBalStarted = True
        Threading.Interlocked.Increment(balPending)
        Dim xdGetBalance = New Threading.Thread(AddressOf xBalanceResponseExtra)
        xdGetBalance.Start()
    End Sub

    Public Sub tdGetBalance()
        tmGetBalance.Start()
        tmGetBalStarted = True
        Threading.Interlocked.Increment(balPending)
        Dim xdgetbal = New Threading.Thread(AddressOf xBalanceResponse)
        xdgetbal.Start()
    End Sub


    ''' <summary>
    ''' Shared by both balance variants, which also share one flag and timer, so the event carries
    ''' whichever call finished last.
    ''' </summary>
    Dim br As New BalanceResponse
    Private balPending As Integer
    Private Sub xBalanceResponse()
        Try
            If makeSettings() = False Then
                br = Nothing
                Exit Sub
            End If
            br = GetBalance(_UniqueCode, _username, _Password)
        Catch ex As Exception
            br = Nothing
        Finally
            Threading.Interlocked.Decrement(balPending)
            tmGetBalStarted = False
        End Try
    End Sub

    Private Sub xBalanceResponseExtra()
        Try
            If makeSettings() = False Then
                br = Nothing
                Exit Sub
            End If
            br = GetBalanceExtra(_UniqueCode, _username, _Password)
        Catch ex As Exception
            br = Nothing
        Finally
            Threading.Interlocked.Decrement(balPending)
            tmGetBalStarted = False
        End Try
    End Sub

    Private Sub tmGetBalance_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmGetBalance.Tick
        Try
            If Not tmGetBalStarted AndAlso Threading.Thread.VolatileRead(balPending) = 0 Then
                tmGetBalance.Stop()
                RaiseEvent eventMsgBalanceResponse(br)
            End If
        Catch ex As Exception

        End Try
    End Sub

#End Region
#Region "Send BulkSMS"

    Dim _cUniqueCode As String
    Public Property cUniqueCode() As String
        Get
            Return _cUniqueCode
        End Get
        Set(ByVal value As String)
            _cUniqueCode = value
        End Set
    End Property

    Dim _Message As String
    Public Property Message() As String
        Get
            Return _Message
        End Get
        Set(ByVal value As String)
            _Message = value
        End Set
    End Property


    Dim _Mobile As String
    Public Property Mobile() As String
        Get
            Return _Mobile
        End Get
        Set(ByVal value As String)
            _Mobile = value
        End Set
    End Property

    Dim _MsgType As String
    Public Property MsgType() As String
        Get
            Return _MsgType
        End Get
        Set(ByVal value As String)
            _MsgType = value
        End Set
    End Property


    Dim _MsgSender As String
    Public Property MsgSender() As String
        Get
            Return _MsgSender
        End Get
        Set(ByVal value As String)
            _MsgSender = value
        End Set
    End Property

    Dim _TransCode As String
    Public Property TransCode() As String
        Get
            Return _TransCode
        End Get
        Set(ByVal value As String)
            _TransCode = value
        End Set
    End Property
#End Region
    Public Sub tdSendBulkSMS()
        tmBlaster.Start()
        tmBlasterStarted = True
        ' 200 ms here; the other timers keep the default interval.
        tmBlaster.Interval = 200
        Dim xdsendbulk = New Threading.Thread(AddressOf xxSendBulkSMS)
        xdsendbulk.Start()
    End Sub

    Dim xmsgResponse As String
    Private Sub xxSendBulkSMS()
        Try
            If makeSettings() = False Then
                xmsgResponse = Nothing
                ' Exit Sub still runs Finally, so the tick raises this event with Nothing.
                Exit Sub
            End If

            xmsgResponse = SendBulkSMS(_UniqueCode, _cUniqueCode, _Message, _Mobile, _MsgSender, _MsgType, _TransCode)
        Catch ex As Exception
            ' An exception yields an empty string, while a settings failure yields Nothing, so
            ' handlers can tell the two apart.
            xmsgResponse = ""
        Finally
            tmBlasterStarted = False
        End Try
    End Sub

    Private Sub tmBlaster_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmBlaster.Tick
        Try
            If Not tmBlasterStarted Then
                tmBlaster.Stop()
                RaiseEvent eventBlastResponseMessage(xmsgResponse)
            End If
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Getting Account Details"
    Public Sub tdgetAccountDetails(gRawAccDetails As xsmsblast.ClientManagement)
        ' The passed object is the request; it is replaced by the service's reply when the call
        ' succeeds.
        lgetAcDetails = gRawAccDetails
        tmgetAccountDetails.Start()
        tmgetAccountStarted = True
        Dim xdGetBalance = New Threading.Thread(AddressOf xgetAccountDetails)
        xdGetBalance.Start()
    End Sub

    Dim lgetAcDetails As New xsmsblast.ClientManagement
    Private Sub xgetAccountDetails()
        Try
            If makeSettings() = False Then
                ' On a settings failure the event receives the request object unchanged.
                Exit Sub
            End If
            lgetAcDetails = getRegistration(lgetAcDetails)
        Catch ex As Exception
            ' Clears the report on the request object, since the assignment above did not
            ' complete.
            lgetAcDetails.messageReport = ""
        Finally
            tmgetAccountStarted = False
        End Try
    End Sub

    Private Sub tmgetAccountDetails_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmgetAccountDetails.Tick
        ' Unlike the other ticks, an exception thrown by a handler is not caught here.
        If Not tmgetAccountStarted Then
            tmgetAccountDetails.Stop()
            RaiseEvent eventGetAccountDetails(lgetAcDetails)
        End If
    End Sub
#End Region
End Class
