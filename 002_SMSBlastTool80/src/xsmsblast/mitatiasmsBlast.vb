' Acts as a SOAP client for a remote SMS, account and reseller service. Each public function packs
' its arguments into an object array, hands it to the inherited Invoke under the operation name,
' and casts the first returned element to the declared type. Each Async pair calls InvokeAsync
' with a per-operation callback field, created on first use, which turns the raw completion object
' into a typed Completed event. The constructor reads the endpoint from application settings. The
' shadowed Url and UseDefaultCredentials properties share one flag, so credentials turned on for a
' localhost endpoint are turned off again when the client moves elsewhere.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace xsmsblast
    
    ''' <summary>
    ''' Binds the class to the service's SOAP binding by name and namespace. DebuggerStepThrough
    ''' makes the debugger step over these members rather than into them. The designer category
    ''' keeps the class opening in the code view instead of a designer surface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="mitatiasmsBlastSoap", [Namespace]:="https://lanronor.com/xsmsblast/")>  _
    Public Class mitatiasmsBlast
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds the completion callback for getxhmoAsync. It stays Nothing until the first
        ''' asynchronous call; after that the same delegate is reused for every later call. The
        ''' fields that follow do the same for their own operations.
        ''' </summary>
        Private getxhmoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Shared by every pending getSet10DaysMoreAsync call. The userState given with each call,
        ''' not this field, is what tells their completions apart.
        ''' </summary>
        Private getSet10DaysMoreOperationCompleted As System.Threading.SendOrPostCallback
        
        Private setxhmoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getExpiryDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getRouteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private grantDBNetRightOperationCompleted As System.Threading.SendOrPostCallback
        
        Private check4dbNetRightOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getTextLevelOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetAddressHistoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getkeyReleaseOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetDataLevelOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ModifyRegistrationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ResetPasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getRegistrationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private forgottenPasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private changePasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getNCTUpdatesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private setNCTUpdatesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBalanceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBalanceExtraOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Like the other callback fields, this one is created only on first use. Clients that use
        ''' only the synchronous xcheckUpdates therefore leave it Nothing for the object's lifetime.
        ''' </summary>
        Private xcheckUpdatesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private checkUpdatesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getProceesedObjectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private scheduleMessageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private StaticDatabaseOperationCompleted As System.Threading.SendOrPostCallback
        
        Private xSendBulkSMSOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AutoBulkSMSOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendBulkSMSOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getResellerBillOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AccountTransferOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewResellerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getResellerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private downloadContactsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateContactsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private generalDownloadOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether UseDefaultCredentials was chosen deliberately. False means the
        ''' constructor turned it on only because the endpoint looked local, which lets the Url
        ''' setter undo it when the endpoint moves off localhost.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Builds the client against the endpoint stored in application settings and decides
        ''' whether the current Windows credentials should be sent automatically.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Assigning through Me.Url runs the shadowed setter rather than the base one, so the
            ' local-endpoint credential rule applies even to this first address.
            Me.Url = Global.SMS_Blast_Tool_8._0.My.MySettings.Default.SMS_Blast_Tool_8_0_xsmsblast_mitatiasmsBlast
            ' A configured endpoint on localhost with a port of 1024 or higher turns on the
            ' default credentials without the caller asking.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowed setter, which marks the choice as explicit. The
                ' next line must come after it to record that the value was in fact chosen
                ' automatically.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For any other endpoint the credentials stay as the base class has them. The
                ' choice counts as explicit, so later Url changes never touch it.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Hides the base Url so that changing the endpoint can also withdraw credentials that were
        ''' granted automatically.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Example: the constructor saw a localhost URL on port 8080 and set credentials
                ' itself, leaving the flag False. A new remote value then makes all three tests
                ' true, so credentials are cleared. If the caller had set UseDefaultCredentials,
                ' the flag is True and nothing changes.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the explicit flag stays False. Going
                    ' through Me.UseDefaultCredentials would mark the choice as explicit.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new address is stored only after the check, because the check needs the old
                ' address still held in MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Hides the base property so that any assignment, True or False, is remembered as a
        ''' deliberate choice.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Once this is True, the Url setter no longer changes credentials, however often
                ' the endpoint changes.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised once per getxhmoAsync call when it finishes, fails or is cancelled. The events
        ''' below work the same way for their own operations, each carrying its own typed args.
        ''' </summary>
        Public Event getxhmoCompleted As getxhmoCompletedEventHandler
        
        Public Event getSet10DaysMoreCompleted As getSet10DaysMoreCompletedEventHandler
        
        Public Event setxhmoCompleted As setxhmoCompletedEventHandler
        
        Public Event getExpiryDetailsCompleted As getExpiryDetailsCompletedEventHandler
        
        Public Event getDataSetCompleted As getDataSetCompletedEventHandler
        
        Public Event getRouteCompleted As getRouteCompletedEventHandler
        
        Public Event grantDBNetRightCompleted As grantDBNetRightCompletedEventHandler
        
        Public Event check4dbNetRightCompleted As check4dbNetRightCompletedEventHandler
        
        Public Event getTextLevelCompleted As getTextLevelCompletedEventHandler
        
        Public Event SetAddressHistoryCompleted As SetAddressHistoryCompletedEventHandler
        
        Public Event getkeyReleaseCompleted As getkeyReleaseCompletedEventHandler
        
        Public Event SetDataLevelCompleted As SetDataLevelCompletedEventHandler
        
        Public Event ModifyRegistrationCompleted As ModifyRegistrationCompletedEventHandler
        
        Public Event ResetPasswordCompleted As ResetPasswordCompletedEventHandler
        
        Public Event getRegistrationCompleted As getRegistrationCompletedEventHandler
        
        Public Event forgottenPasswordCompleted As forgottenPasswordCompletedEventHandler
        
        Public Event changePasswordCompleted As changePasswordCompletedEventHandler
        
        Public Event getNCTUpdatesCompleted As getNCTUpdatesCompletedEventHandler
        
        Public Event setNCTUpdatesCompleted As setNCTUpdatesCompletedEventHandler
        
        Public Event GetBalanceCompleted As GetBalanceCompletedEventHandler
        
        Public Event GetBalanceExtraCompleted As GetBalanceExtraCompletedEventHandler
        
        Public Event xcheckUpdatesCompleted As xcheckUpdatesCompletedEventHandler
        
        Public Event checkUpdatesCompleted As checkUpdatesCompletedEventHandler
        
        Public Event getProceesedObjectCompleted As getProceesedObjectCompletedEventHandler
        
        Public Event scheduleMessageCompleted As scheduleMessageCompletedEventHandler
        
        Public Event StaticDatabaseCompleted As StaticDatabaseCompletedEventHandler
        
        Public Event xSendBulkSMSCompleted As xSendBulkSMSCompletedEventHandler
        
        Public Event AutoBulkSMSCompleted As AutoBulkSMSCompletedEventHandler
        
        Public Event SendBulkSMSCompleted As SendBulkSMSCompletedEventHandler
        
        Public Event getResellerBillCompleted As getResellerBillCompletedEventHandler
        
        Public Event AccountTransferCompleted As AccountTransferCompletedEventHandler
        
        Public Event NewResellerCompleted As NewResellerCompletedEventHandler
        
        Public Event getResellerCompleted As getResellerCompletedEventHandler
        
        Public Event downloadContactsCompleted As downloadContactsCompletedEventHandler
        
        Public Event UpdateContactsCompleted As UpdateContactsCompletedEventHandler
        
        Public Event generalDownloadCompleted As generalDownloadCompletedEventHandler
        
        ''' <summary>
        ''' The SOAPAction value in this attribute is sent as the request header, and the two
        ''' namespaces qualify the request and reply wrappers. With wrapped literal style the three
        ''' arguments become child elements of one wrapper, in array order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/getxhmo", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getxhmo(ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String) As String
            ' Invoke finds the operation by this string, so the literal must stay equal to the
            ' method name. A SOAP fault from the server is thrown here as an exception, and the
            ' cast below is then never reached.
            Dim results() As Object = Me.Invoke("getxhmo", New Object() {UniqueCode, CenteralValue, ComputerName})
            ' The return value is always the first element. Casting a Nothing result to String
            ' simply yields Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. The caller is then left with no
        ''' state of its own to match the completion or to cancel by.
        ''' </summary>
        Public Overloads Sub getxhmoAsync(ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String)
            Me.getxhmoAsync(UniqueCode, CenteralValue, ComputerName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback delegate is created lazily and cached, so repeated calls do not allocate a
        ''' new delegate each time.
        ''' </summary>
        Public Overloads Sub getxhmoAsync(ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String, ByVal userState As Object)
            If (Me.getxhmoOperationCompleted Is Nothing) Then
                Me.getxhmoOperationCompleted = AddressOf Me.OngetxhmoOperationCompleted
            End If
            ' Returns at once. The reply comes later through the cached callback, posted via the
            ' synchronization context captured when the call began, so a Windows Forms caller gets
            ' the event on its UI thread.
            Me.InvokeAsync("getxhmo", New Object() {UniqueCode, CenteralValue, ComputerName}, Me.getxhmoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's completion object typed as Object and converts it into the
        ''' typed getxhmo event.
        ''' </summary>
        Private Sub OngetxhmoOperationCompleted(ByVal arg As Object)
            ' getxhmoCompletedEvent is the hidden backing field Visual Basic creates for the
            ' event. With no subscriber it is Nothing, and the result is dropped without building
            ' event args.
            If (Not (Me.getxhmoCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands this callback an InvokeCompletedEventArgs, which is why the
                ' direct cast is used.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged, so a handler
                ' should check Error and Cancelled before reading any result.
                RaiseEvent getxhmoCompleted(Me, New getxhmoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-argument operation. Only UniqueCode is placed in the request wrapper, and the
        ''' reply comes back as a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/getSet10DaysMore", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getSet10DaysMore(ByVal UniqueCode As String) As String
            ' A one-element array is built for the single parameter. An empty code is sent as it
            ' is, with no check on this side.
            Dim results() As Object = Me.Invoke("getSet10DaysMore", New Object() {UniqueCode})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts getSet10DaysMore with no userState.
        ''' </summary>
        Public Overloads Sub getSet10DaysMoreAsync(ByVal UniqueCode As String)
            Me.getSet10DaysMoreAsync(UniqueCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState goes straight to InvokeAsync and comes back unchanged in the completion event,
        ''' which is how a caller tells overlapping calls apart.
        ''' </summary>
        Public Overloads Sub getSet10DaysMoreAsync(ByVal UniqueCode As String, ByVal userState As Object)
            If (Me.getSet10DaysMoreOperationCompleted Is Nothing) Then
                Me.getSet10DaysMoreOperationCompleted = AddressOf Me.OngetSet10DaysMoreOperationCompleted
            End If
            ' The argument array here must match the one in getSet10DaysMore, since both name the
            ' same server operation.
            Me.InvokeAsync("getSet10DaysMore", New Object() {UniqueCode}, Me.getSet10DaysMoreOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished getSet10DaysMore call, whether it succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub OngetSet10DaysMoreOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers first, so an unobserved call costs no event-args allocation.
            If (Not (Me.getSet10DaysMoreCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getSet10DaysMoreCompleted(Me, New getSet10DaysMoreCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same three values as getxhmo, but the reply is a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/setxhmo", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function setxhmo(ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String) As Boolean
            ' The three strings are sent in parameter order; swapping entries in this array would
            ' send each value under the wrong element name.
            Dim results() As Object = Me.Invoke("setxhmo", New Object() {UniqueCode, CenteralValue, ComputerName})
            ' CType unboxes the Boolean result; a Nothing value would convert to False rather than
            ' throw.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts setxhmo with no userState.
        ''' </summary>
        Public Overloads Sub setxhmoAsync(ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String)
            Me.setxhmoAsync(UniqueCode, CenteralValue, ComputerName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The first call through any setxhmoAsync overload installs the callback. Later calls find
        ''' it already set.
        ''' </summary>
        Public Overloads Sub setxhmoAsync(ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String, ByVal userState As Object)
            If (Me.setxhmoOperationCompleted Is Nothing) Then
                Me.setxhmoOperationCompleted = AddressOf Me.OnsetxhmoOperationCompleted
            End If
            ' The object array mirrors the synchronous call exactly. The two must change together
            ' if the parameter list changes.
            Me.InvokeAsync("setxhmo", New Object() {UniqueCode, CenteralValue, ComputerName}, Me.setxhmoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion of a setxhmo call into the typed setxhmoCompleted event.
        ''' </summary>
        Private Sub OnsetxhmoOperationCompleted(ByVal arg As Object)
            ' Skips all work when no handler is attached.
            If (Not (Me.setxhmoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent setxhmoCompleted(Me, New setxhmoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a DataSet. The base class deserializes the XML reply, tables and schema, before
        ''' the cast below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/getExpiryDetails", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getExpiryDetails(ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String) As System.Data.DataSet
            ' Same argument triple as getxhmo, but under the getExpiryDetails operation name.
            Dim results() As Object = Me.Invoke("getExpiryDetails", New Object() {UniqueCode, CenteralValue, ComputerName})
            ' A first result of another type would make this cast throw InvalidCastException, and
            ' a Nothing result gives Nothing rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts getExpiryDetails with no userState.
        ''' </summary>
        Public Overloads Sub getExpiryDetailsAsync(ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String)
            Me.getExpiryDetailsAsync(UniqueCode, CenteralValue, ComputerName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Until this runs once, getExpiryDetailsOperationCompleted is Nothing; the If sets it a
        ''' single time.
        ''' </summary>
        Public Overloads Sub getExpiryDetailsAsync(ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String, ByVal userState As Object)
            If (Me.getExpiryDetailsOperationCompleted Is Nothing) Then
                Me.getExpiryDetailsOperationCompleted = AddressOf Me.OngetExpiryDetailsOperationCompleted
            End If
            ' Any DataSet the server returns reaches the caller only through the completion event,
            ' not through this Sub.
            Me.InvokeAsync("getExpiryDetails", New Object() {UniqueCode, CenteralValue, ComputerName}, Me.getExpiryDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns a finished getExpiryDetails call into the typed event, including failures and
        ''' cancellations.
        ''' </summary>
        Private Sub OngetExpiryDetailsOperationCompleted(ByVal arg As Object)
            ' No subscribers means the reply, even a large DataSet, is discarded here.
            If (Not (Me.getExpiryDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getExpiryDetailsCompleted(Me, New getExpiryDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another three-argument operation returning a DataSet. The argument order matches
        ''' getExpiryDetails.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/getDataSet", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getDataSet(ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String) As System.Data.DataSet
            ' The name string must match both this method's name and the server operation for
            ' Invoke to find its metadata.
            Dim results() As Object = Me.Invoke("getDataSet", New Object() {UniqueCode, CenteralValue, ComputerName})
            ' Same cast rule as the other DataSet replies: a Nothing result gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts getDataSet with no userState.
        ''' </summary>
        Public Overloads Sub getDataSetAsync(ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String)
            Me.getDataSetAsync(UniqueCode, CenteralValue, ComputerName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is cached on first use, as for the other operations.
        ''' </summary>
        Public Overloads Sub getDataSetAsync(ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String, ByVal userState As Object)
            If (Me.getDataSetOperationCompleted Is Nothing) Then
                Me.getDataSetOperationCompleted = AddressOf Me.OngetDataSetOperationCompleted
            End If
            ' The request is queued and the method returns before any data arrives.
            Me.InvokeAsync("getDataSet", New Object() {UniqueCode, CenteralValue, ComputerName}, Me.getDataSetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion of getDataSet into getDataSetCompleted.
        ''' </summary>
        Private Sub OngetDataSetOperationCompleted(ByVal arg As Object)
            ' Does nothing unless some handler has subscribed.
            If (Not (Me.getDataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDataSetCompleted(Me, New getDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation with no parameters. The request wrapper is empty and the reply is a
        ''' DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/getRoute", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getRoute() As System.Data.DataSet
            ' New Object(-1) {} declares an array with upper bound -1, that is zero elements,
            ' which is how an empty argument list is passed to Invoke.
            Dim results() As Object = Me.Invoke("getRoute", New Object(-1) {})
            ' The DataSet is the first and only result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the state, like the other overloads without userState.
        ''' </summary>
        Public Overloads Sub getRouteAsync()
            Me.getRouteAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Even with no request values, a userState can still be attached for matching or
        ''' cancelling.
        ''' </summary>
        Public Overloads Sub getRouteAsync(ByVal userState As Object)
            If (Me.getRouteOperationCompleted Is Nothing) Then
                Me.getRouteOperationCompleted = AddressOf Me.OngetRouteOperationCompleted
            End If
            ' A new empty argument array is built for each call rather than shared.
            Me.InvokeAsync("getRoute", New Object(-1) {}, Me.getRouteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion of getRoute into getRouteCompleted.
        ''' </summary>
        Private Sub OngetRouteOperationCompleted(ByVal arg As Object)
            ' No subscriber means the reply is dropped.
            If (Not (Me.getRouteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getRouteCompleted(Me, New getRouteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the standard three strings and expects a String reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/grantDBNetRight", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function grantDBNetRight(ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String) As String
            ' Values travel in the order UniqueCode, CenteralValue, ComputerName, the same order
            ' used by the other three-string operations.
            Dim results() As Object = Me.Invoke("grantDBNetRight", New Object() {UniqueCode, CenteralValue, ComputerName})
            ' A Nothing reply stays Nothing after the cast, so callers comparing the text should
            ' allow for it.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts grantDBNetRight with no userState.
        ''' </summary>
        Public Overloads Sub grantDBNetRightAsync(ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String)
            Me.grantDBNetRightAsync(UniqueCode, CenteralValue, ComputerName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate is assigned once and reused for every later grantDBNetRightAsync call.
        ''' </summary>
        Public Overloads Sub grantDBNetRightAsync(ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String, ByVal userState As Object)
            If (Me.grantDBNetRightOperationCompleted Is Nothing) Then
                Me.grantDBNetRightOperationCompleted = AddressOf Me.OngrantDBNetRightOperationCompleted
            End If
            ' Returns at once; the String reply is found later in the event args.
            Me.InvokeAsync("grantDBNetRight", New Object() {UniqueCode, CenteralValue, ComputerName}, Me.grantDBNetRightOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion of grantDBNetRight into its typed event.
        ''' </summary>
        Private Sub OngrantDBNetRightOperationCompleted(ByVal arg As Object)
            ' Handlers attached after the call finishes receive nothing, because this check runs
            ' only once, when the reply arrives.
            If (Not (Me.grantDBNetRightCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent grantDBNetRightCompleted(Me, New grantDBNetRightCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only UniqueCode, like getSet10DaysMore, but replies with a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/check4dbNetRight", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function check4dbNetRight(ByVal UniqueCode As String) As String
            ' The single value is wrapped in a one-element array.
            Dim results() As Object = Me.Invoke("check4dbNetRight", New Object() {UniqueCode})
            ' The String reply is returned as received.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts check4dbNetRight with no userState.
        ''' </summary>
        Public Overloads Sub check4dbNetRightAsync(ByVal UniqueCode As String)
            Me.check4dbNetRightAsync(UniqueCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState lets a caller keep several check4dbNetRight calls pending and recognise each
        ''' reply.
        ''' </summary>
        Public Overloads Sub check4dbNetRightAsync(ByVal UniqueCode As String, ByVal userState As Object)
            If (Me.check4dbNetRightOperationCompleted Is Nothing) Then
                Me.check4dbNetRightOperationCompleted = AddressOf Me.Oncheck4dbNetRightOperationCompleted
            End If
            ' Returns at once; the reply arrives through the cached callback.
            Me.InvokeAsync("check4dbNetRight", New Object() {UniqueCode}, Me.check4dbNetRightOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises check4dbNetRightCompleted for each finished call.
        ''' </summary>
        Private Sub Oncheck4dbNetRightOperationCompleted(ByVal arg As Object)
            ' Skipped entirely when nothing is subscribed.
            If (Not (Me.check4dbNetRightCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent check4dbNetRightCompleted(Me, New check4dbNetRightCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three strings in, one String out, in the same shape as getkeyRelease and
        ''' grantDBNetRight.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/getTextLevel", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getTextLevel(ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String) As String
            ' Keep the array order in step with the parameter list; the wrapped style names each
            ' element after its position in the method signature.
            Dim results() As Object = Me.Invoke("getTextLevel", New Object() {UniqueCode, CenteralValue, ComputerName})
            ' Returns the first result as a String.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts getTextLevel with no userState.
        ''' </summary>
        Public Overloads Sub getTextLevelAsync(ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String)
            Me.getTextLevelAsync(UniqueCode, CenteralValue, ComputerName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The first call installs the completion delegate.
        ''' </summary>
        Public Overloads Sub getTextLevelAsync(ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String, ByVal userState As Object)
            If (Me.getTextLevelOperationCompleted Is Nothing) Then
                Me.getTextLevelOperationCompleted = AddressOf Me.OngetTextLevelOperationCompleted
            End If
            ' Returns at once; the reply arrives through getTextLevelCompleted.
            Me.InvokeAsync("getTextLevel", New Object() {UniqueCode, CenteralValue, ComputerName}, Me.getTextLevelOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion of getTextLevel into its typed event.
        ''' </summary>
        Private Sub OngetTextLevelOperationCompleted(ByVal arg As Object)
            ' Does nothing when no handler is attached.
            If (Not (Me.getTextLevelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getTextLevelCompleted(Me, New getTextLevelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four strings: the second, cUniqueCode, sits between UniqueCode and CenteralValue. It
        ''' differs from the usual triple in this way, so call sites must not shift the values by
        ''' one.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/SetAddressHistory", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetAddressHistory(ByVal UniqueCode As String, ByVal cUniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String) As Boolean
            ' The array order follows the signature, cUniqueCode second, and the async overload
            ' repeats the same order.
            Dim results() As Object = Me.Invoke("SetAddressHistory", New Object() {UniqueCode, cUniqueCode, CenteralValue, ComputerName})
            ' Boolean reply, unboxed from the first result.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts SetAddressHistory with no userState, keeping the four-value order.
        ''' </summary>
        Public Overloads Sub SetAddressHistoryAsync(ByVal UniqueCode As String, ByVal cUniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String)
            Me.SetAddressHistoryAsync(UniqueCode, cUniqueCode, CenteralValue, ComputerName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The completion delegate is created once here and reused.
        ''' </summary>
        Public Overloads Sub SetAddressHistoryAsync(ByVal UniqueCode As String, ByVal cUniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String, ByVal userState As Object)
            If (Me.SetAddressHistoryOperationCompleted Is Nothing) Then
                Me.SetAddressHistoryOperationCompleted = AddressOf Me.OnSetAddressHistoryOperationCompleted
            End If
            ' The four values are queued in the same order as the synchronous call.
            Me.InvokeAsync("SetAddressHistory", New Object() {UniqueCode, cUniqueCode, CenteralValue, ComputerName}, Me.SetAddressHistoryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion of SetAddressHistory into its typed event.
        ''' </summary>
        Private Sub OnSetAddressHistoryOperationCompleted(ByVal arg As Object)
            ' Nothing happens without a subscriber.
            If (Not (Me.SetAddressHistoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetAddressHistoryCompleted(Me, New SetAddressHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Standard three-string request with a String reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/getkeyRelease", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getkeyRelease(ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String) As String
            ' Sent under the getkeyRelease operation name; the string must match the method name
            ' for Invoke to resolve it.
            Dim results() As Object = Me.Invoke("getkeyRelease", New Object() {UniqueCode, CenteralValue, ComputerName})
            ' The reply String is returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts getkeyRelease with no userState.
        ''' </summary>
        Public Overloads Sub getkeyReleaseAsync(ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String)
            Me.getkeyReleaseAsync(UniqueCode, CenteralValue, ComputerName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback on first use.
        ''' </summary>
        Public Overloads Sub getkeyReleaseAsync(ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String, ByVal userState As Object)
            If (Me.getkeyReleaseOperationCompleted Is Nothing) Then
                Me.getkeyReleaseOperationCompleted = AddressOf Me.OngetkeyReleaseOperationCompleted
            End If
            ' Returns before the server answers.
            Me.InvokeAsync("getkeyRelease", New Object() {UniqueCode, CenteralValue, ComputerName}, Me.getkeyReleaseOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises getkeyReleaseCompleted for each finished call, including errors.
        ''' </summary>
        Private Sub OngetkeyReleaseOperationCompleted(ByVal arg As Object)
            ' Skips building event args when no one listens.
            If (Not (Me.getkeyReleaseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getkeyReleaseCompleted(Me, New getkeyReleaseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three strings in, Boolean out, matching setxhmo in shape.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/SetDataLevel", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetDataLevel(ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String) As Boolean
            ' The same argument triple is sent under the SetDataLevel name.
            Dim results() As Object = Me.Invoke("SetDataLevel", New Object() {UniqueCode, CenteralValue, ComputerName})
            ' Unboxes the Boolean result; a Nothing value would give False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts SetDataLevel with no userState.
        ''' </summary>
        Public Overloads Sub SetDataLevelAsync(ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String)
            Me.SetDataLevelAsync(UniqueCode, CenteralValue, ComputerName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Installs the completion delegate once.
        ''' </summary>
        Public Overloads Sub SetDataLevelAsync(ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String, ByVal userState As Object)
            If (Me.SetDataLevelOperationCompleted Is Nothing) Then
                Me.SetDataLevelOperationCompleted = AddressOf Me.OnSetDataLevelOperationCompleted
            End If
            ' Returns at once; the Boolean reply arrives in the event args.
            Me.InvokeAsync("SetDataLevel", New Object() {UniqueCode, CenteralValue, ComputerName}, Me.SetDataLevelOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion of SetDataLevel into its typed event.
        ''' </summary>
        Private Sub OnSetDataLevelOperationCompleted(ByVal arg As Object)
            ' Dropped silently without subscribers.
            If (Not (Me.SetDataLevelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetDataLevelCompleted(Me, New SetDataLevelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a whole ClientManagement object and receives one back, so every public member of
        ''' that type is part of the exchange.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/ModifyRegistration", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ModifyRegistration(ByVal CreateNewClient As ClientManagement) As ClientManagement
            ' The object is the single element of the argument array, and XmlSerializer writes it
            ' as one child of the wrapper.
            Dim results() As Object = Me.Invoke("ModifyRegistration", New Object() {CreateNewClient})
            ' The reply is read from the first result and cast back to ClientManagement; the
            ' server's view of the record is in this return value.
            Return CType(results(0),ClientManagement)
        End Function
        
        ''' <summary>
        ''' Starts ModifyRegistration with no userState.
        ''' </summary>
        Public Overloads Sub ModifyRegistrationAsync(ByVal CreateNewClient As ClientManagement)
            Me.ModifyRegistrationAsync(CreateNewClient, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback delegate on first use.
        ''' </summary>
        Public Overloads Sub ModifyRegistrationAsync(ByVal CreateNewClient As ClientManagement, ByVal userState As Object)
            If (Me.ModifyRegistrationOperationCompleted Is Nothing) Then
                Me.ModifyRegistrationOperationCompleted = AddressOf Me.OnModifyRegistrationOperationCompleted
            End If
            ' The ClientManagement argument is queued with the request; the method returns before
            ' it is sent.
            Me.InvokeAsync("ModifyRegistration", New Object() {CreateNewClient}, Me.ModifyRegistrationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion of ModifyRegistration into its typed event.
        ''' </summary>
        Private Sub OnModifyRegistrationOperationCompleted(ByVal arg As Object)
            ' Without subscribers the returned ClientManagement is discarded.
            If (Not (Me.ModifyRegistrationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ModifyRegistrationCompleted(Me, New ModifyRegistrationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three strings in the order UniqueCode, email, cUniqueCode, with a Boolean reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/ResetPassword", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResetPassword(ByVal UniqueCode As String, ByVal email As String, ByVal cUniqueCode As String) As Boolean
            ' Note that email comes between the two codes in this array, unlike the order in
            ' SetAddressHistory.
            Dim results() As Object = Me.Invoke("ResetPassword", New Object() {UniqueCode, email, cUniqueCode})
            ' Unboxes the Boolean reply.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts ResetPassword with no userState.
        ''' </summary>
        Public Overloads Sub ResetPasswordAsync(ByVal UniqueCode As String, ByVal email As String, ByVal cUniqueCode As String)
            Me.ResetPasswordAsync(UniqueCode, email, cUniqueCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Installs the completion delegate once.
        ''' </summary>
        Public Overloads Sub ResetPasswordAsync(ByVal UniqueCode As String, ByVal email As String, ByVal cUniqueCode As String, ByVal userState As Object)
            If (Me.ResetPasswordOperationCompleted Is Nothing) Then
                Me.ResetPasswordOperationCompleted = AddressOf Me.OnResetPasswordOperationCompleted
            End If
            ' The three values are queued in the same order as the synchronous call.
            Me.InvokeAsync("ResetPassword", New Object() {UniqueCode, email, cUniqueCode}, Me.ResetPasswordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion of ResetPassword into its typed event.
        ''' </summary>
        Private Sub OnResetPasswordOperationCompleted(ByVal arg As Object)
            ' Skipped when nothing is subscribed.
            If (Not (Me.ResetPasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ResetPasswordCompleted(Me, New ResetPasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Mirror of ModifyRegistration: a ClientManagement goes out and one comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/getRegistration", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getRegistration(ByVal ExistingClient As ClientManagement) As ClientManagement
            ' The single argument is the ClientManagement, placed alone in the array.
            Dim results() As Object = Me.Invoke("getRegistration", New Object() {ExistingClient})
            ' The first result is cast to ClientManagement; a Nothing reply gives Nothing.
            Return CType(results(0),ClientManagement)
        End Function
        
        ''' <summary>
        ''' Starts getRegistration with no userState.
        ''' </summary>
        Public Overloads Sub getRegistrationAsync(ByVal ExistingClient As ClientManagement)
            Me.getRegistrationAsync(ExistingClient, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback delegate on first use.
        ''' </summary>
        Public Overloads Sub getRegistrationAsync(ByVal ExistingClient As ClientManagement, ByVal userState As Object)
            If (Me.getRegistrationOperationCompleted Is Nothing) Then
                Me.getRegistrationOperationCompleted = AddressOf Me.OngetRegistrationOperationCompleted
            End If
            ' Returns at once; the ClientManagement reply arrives with the event.
            Me.InvokeAsync("getRegistration", New Object() {ExistingClient}, Me.getRegistrationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion of getRegistration into its typed event.
        ''' </summary>
        Private Sub OngetRegistrationOperationCompleted(ByVal arg As Object)
            ' No subscriber means the reply is dropped.
            If (Not (Me.getRegistrationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getRegistrationCompleted(Me, New getRegistrationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three strings in the order DOB, PassHint, username, with a String reply. The order
        ''' differs from the other operations, so call sites must follow it exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/forgottenPassword", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function forgottenPassword(ByVal DOB As String, ByVal PassHint As String, ByVal username As String) As String
            ' DOB is sent as text, so no date parsing or formatting happens in this client.
            Dim results() As Object = Me.Invoke("forgottenPassword", New Object() {DOB, PassHint, username})
            ' Returns the reply String as received.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts forgottenPassword with no userState.
        ''' </summary>
        Public Overloads Sub forgottenPasswordAsync(ByVal DOB As String, ByVal PassHint As String, ByVal username As String)
            Me.forgottenPasswordAsync(DOB, PassHint, username, Nothing)
        End Sub
        
        ''' <summary>
        ''' Installs the completion delegate once.
        ''' </summary>
        Public Overloads Sub forgottenPasswordAsync(ByVal DOB As String, ByVal PassHint As String, ByVal username As String, ByVal userState As Object)
            If (Me.forgottenPasswordOperationCompleted Is Nothing) Then
                Me.forgottenPasswordOperationCompleted = AddressOf Me.OnforgottenPasswordOperationCompleted
            End If
            ' Queues the same three values in the same order as the synchronous call.
            Me.InvokeAsync("forgottenPassword", New Object() {DOB, PassHint, username}, Me.forgottenPasswordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion of forgottenPassword into its typed event.
        ''' </summary>
        Private Sub OnforgottenPasswordOperationCompleted(ByVal arg As Object)
            ' Nothing happens without a subscriber.
            If (Not (Me.forgottenPasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent forgottenPasswordCompleted(Me, New forgottenPasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Five strings, both codes first, then username, oldPassword and newPassword, with a
        ''' String reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/changePassword", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function changePassword(ByVal uniqueCode As String, ByVal cuniqueCode As String, ByVal username As String, ByVal oldPassword As String, ByVal newPassword As String) As String
            ' All five values go in one array in signature order. Swapping the two password
            ' entries here would send each under the other's element name.
            Dim results() As Object = Me.Invoke("changePassword", New Object() {uniqueCode, cuniqueCode, username, oldPassword, newPassword})
            ' Returns the reply String unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts changePassword with no userState.
        ''' </summary>
        Public Overloads Sub changePasswordAsync(ByVal uniqueCode As String, ByVal cuniqueCode As String, ByVal username As String, ByVal oldPassword As String, ByVal newPassword As String)
            Me.changePasswordAsync(uniqueCode, cuniqueCode, username, oldPassword, newPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback delegate on first use.
        ''' </summary>
        Public Overloads Sub changePasswordAsync(ByVal uniqueCode As String, ByVal cuniqueCode As String, ByVal username As String, ByVal oldPassword As String, ByVal newPassword As String, ByVal userState As Object)
            If (Me.changePasswordOperationCompleted Is Nothing) Then
                Me.changePasswordOperationCompleted = AddressOf Me.OnchangePasswordOperationCompleted
            End If
            ' The five values are queued in the same order as the synchronous call.
            Me.InvokeAsync("changePassword", New Object() {uniqueCode, cuniqueCode, username, oldPassword, newPassword}, Me.changePasswordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion of changePassword into its typed event.
        ''' </summary>
        Private Sub OnchangePasswordOperationCompleted(ByVal arg As Object)
            ' Skipped when no handler is attached.
            If (Not (Me.changePasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent changePasswordCompleted(Me, New changePasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two strings, uniqueCode and tblName, with a DataSet reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/getNCTUpdates", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getNCTUpdates(ByVal uniqueCode As String, ByVal tblName As String) As System.Data.DataSet
            ' tblName is sent as plain text; this side does not check it.
            Dim results() As Object = Me.Invoke("getNCTUpdates", New Object() {uniqueCode, tblName})
            ' A Nothing result gives Nothing, so callers should check before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts getNCTUpdates with no userState.
        ''' </summary>
        Public Overloads Sub getNCTUpdatesAsync(ByVal uniqueCode As String, ByVal tblName As String)
            Me.getNCTUpdatesAsync(uniqueCode, tblName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Installs the completion delegate once.
        ''' </summary>
        Public Overloads Sub getNCTUpdatesAsync(ByVal uniqueCode As String, ByVal tblName As String, ByVal userState As Object)
            If (Me.getNCTUpdatesOperationCompleted Is Nothing) Then
                Me.getNCTUpdatesOperationCompleted = AddressOf Me.OngetNCTUpdatesOperationCompleted
            End If
            ' Returns at once; the DataSet reply arrives with the event.
            Me.InvokeAsync("getNCTUpdates", New Object() {uniqueCode, tblName}, Me.getNCTUpdatesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion of getNCTUpdates into its typed event.
        ''' </summary>
        Private Sub OngetNCTUpdatesOperationCompleted(ByVal arg As Object)
            ' Without subscribers the DataSet is discarded.
            If (Not (Me.getNCTUpdatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getNCTUpdatesCompleted(Me, New getNCTUpdatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Companion write operation to getNCTUpdates: sends uniqueCode and ID2Update and gets a
        ''' Boolean back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/setNCTUpdates", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function setNCTUpdates(ByVal uniqueCode As String, ByVal ID2Update As String) As Boolean
            ' ID2Update is a String here even if it holds a number, so the caller formats it.
            Dim results() As Object = Me.Invoke("setNCTUpdates", New Object() {uniqueCode, ID2Update})
            ' Unboxes the Boolean reply.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts setNCTUpdates with no userState.
        ''' </summary>
        Public Overloads Sub setNCTUpdatesAsync(ByVal uniqueCode As String, ByVal ID2Update As String)
            Me.setNCTUpdatesAsync(uniqueCode, ID2Update, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback delegate on first use.
        ''' </summary>
        Public Overloads Sub setNCTUpdatesAsync(ByVal uniqueCode As String, ByVal ID2Update As String, ByVal userState As Object)
            If (Me.setNCTUpdatesOperationCompleted Is Nothing) Then
                Me.setNCTUpdatesOperationCompleted = AddressOf Me.OnsetNCTUpdatesOperationCompleted
            End If
            ' Returns before the server answers.
            Me.InvokeAsync("setNCTUpdates", New Object() {uniqueCode, ID2Update}, Me.setNCTUpdatesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion of setNCTUpdates into its typed event.
        ''' </summary>
        Private Sub OnsetNCTUpdatesOperationCompleted(ByVal arg As Object)
            ' Does nothing without a subscriber.
            If (Not (Me.setNCTUpdatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent setNCTUpdatesCompleted(Me, New setNCTUpdatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends UniqueCode with a username and password and receives a BalanceResponse object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/GetBalance", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBalance(ByVal UniqueCode As String, ByVal Username As String, ByVal Password As String) As BalanceResponse
            ' The three strings are sent in signature order.
            Dim results() As Object = Me.Invoke("GetBalance", New Object() {UniqueCode, Username, Password})
            ' The first result is cast to BalanceResponse; any other type would make the cast
            ' throw.
            Return CType(results(0),BalanceResponse)
        End Function
        
        ''' <summary>
        ''' Starts GetBalance with no userState.
        ''' </summary>
        Public Overloads Sub GetBalanceAsync(ByVal UniqueCode As String, ByVal Username As String, ByVal Password As String)
            Me.GetBalanceAsync(UniqueCode, Username, Password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Installs the completion delegate once.
        ''' </summary>
        Public Overloads Sub GetBalanceAsync(ByVal UniqueCode As String, ByVal Username As String, ByVal Password As String, ByVal userState As Object)
            If (Me.GetBalanceOperationCompleted Is Nothing) Then
                Me.GetBalanceOperationCompleted = AddressOf Me.OnGetBalanceOperationCompleted
            End If
            ' Returns at once; the BalanceResponse arrives through GetBalanceCompleted.
            Me.InvokeAsync("GetBalance", New Object() {UniqueCode, Username, Password}, Me.GetBalanceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion of GetBalance into its typed event.
        ''' </summary>
        Private Sub OnGetBalanceOperationCompleted(ByVal arg As Object)
            ' Skipped when nothing is subscribed.
            If (Not (Me.GetBalanceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetBalanceCompleted(Me, New GetBalanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request and reply types as GetBalance, sent under the GetBalanceExtra operation
        ''' name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/GetBalanceExtra", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBalanceExtra(ByVal UniqueCode As String, ByVal Username As String, ByVal Password As String) As BalanceResponse
            ' Only the name string differs from GetBalance, so that literal is what selects the
            ' server operation.
            Dim results() As Object = Me.Invoke("GetBalanceExtra", New Object() {UniqueCode, Username, Password})
            ' Casts the first result to BalanceResponse.
            Return CType(results(0),BalanceResponse)
        End Function
        
        ''' <summary>
        ''' Starts GetBalanceExtra with no userState.
        ''' </summary>
        Public Overloads Sub GetBalanceExtraAsync(ByVal UniqueCode As String, ByVal Username As String, ByVal Password As String)
            Me.GetBalanceExtraAsync(UniqueCode, Username, Password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback delegate on first use.
        ''' </summary>
        Public Overloads Sub GetBalanceExtraAsync(ByVal UniqueCode As String, ByVal Username As String, ByVal Password As String, ByVal userState As Object)
            If (Me.GetBalanceExtraOperationCompleted Is Nothing) Then
                Me.GetBalanceExtraOperationCompleted = AddressOf Me.OnGetBalanceExtraOperationCompleted
            End If
            ' Returns before the server answers.
            Me.InvokeAsync("GetBalanceExtra", New Object() {UniqueCode, Username, Password}, Me.GetBalanceExtraOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion of GetBalanceExtra into its typed event.
        ''' </summary>
        Private Sub OnGetBalanceExtraOperationCompleted(ByVal arg As Object)
            ' No subscriber means the reply is dropped.
            If (Not (Me.GetBalanceExtraCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetBalanceExtraCompleted(Me, New GetBalanceExtraCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ResponseMessage is ByRef: its current value is sent, and the reply carries a new value
        ''' back as the second result alongside the DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/xcheckUpdates", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function xcheckUpdates(ByVal UniqueCode As String, ByRef ResponseMessage As String, ByVal BundleNumber As Integer, ByVal ResellerNumber As Integer, ByVal bundleName As String) As System.Data.DataSet
            ' The two Integers and bundleName follow ResponseMessage in the array, matching the
            ' signature.
            Dim results() As Object = Me.Invoke("xcheckUpdates", New Object() {UniqueCode, ResponseMessage, BundleNumber, ResellerNumber, bundleName})
            ' results(1) is the out value that follows the return value in results(0). It is
            ' assigned before Return, so the caller's variable is updated even though the function
            ' returns the DataSet.
            ResponseMessage = CType(results(1),String)
            ' The DataSet remains the function result; a Nothing result gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous form, ResponseMessage is ByVal here. The value is only sent, and
        ''' the value the server returns is found in the event args' results, not in the caller's
        ''' variable.
        ''' </summary>
        Public Overloads Sub xcheckUpdatesAsync(ByVal UniqueCode As String, ByVal ResponseMessage As String, ByVal BundleNumber As Integer, ByVal ResellerNumber As Integer, ByVal bundleName As String)
            Me.xcheckUpdatesAsync(UniqueCode, ResponseMessage, BundleNumber, ResellerNumber, bundleName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Installs the completion delegate once.
        ''' </summary>
        Public Overloads Sub xcheckUpdatesAsync(ByVal UniqueCode As String, ByVal ResponseMessage As String, ByVal BundleNumber As Integer, ByVal ResellerNumber As Integer, ByVal bundleName As String, ByVal userState As Object)
            If (Me.xcheckUpdatesOperationCompleted Is Nothing) Then
                Me.xcheckUpdatesOperationCompleted = AddressOf Me.OnxcheckUpdatesOperationCompleted
            End If
            ' Queues five values, including ResponseMessage, in the same order as the synchronous
            ' call.
            Me.InvokeAsync("xcheckUpdates", New Object() {UniqueCode, ResponseMessage, BundleNumber, ResellerNumber, bundleName}, Me.xcheckUpdatesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion of xcheckUpdates into its typed event; the returned ResponseMessage
        ''' travels inside invokeArgs.Results.
        ''' </summary>
        Private Sub OnxcheckUpdatesOperationCompleted(ByVal arg As Object)
            ' Skipped when nothing is subscribed.
            If (Not (Me.xcheckUpdatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent xcheckUpdatesCompleted(Me, New xcheckUpdatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as xcheckUpdates without bundleName. ResponseMessage is again ByRef and comes
        ''' back as the second result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/checkUpdates", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function checkUpdates(ByVal UniqueCode As String, ByRef ResponseMessage As String, ByVal BundleNumber As Integer, ByVal ResellerNumber As Integer) As System.Data.DataSet
            ' Four values, ResponseMessage second.
            Dim results() As Object = Me.Invoke("checkUpdates", New Object() {UniqueCode, ResponseMessage, BundleNumber, ResellerNumber})
            ' Updates the caller's ResponseMessage from results(1) before returning the DataSet
            ' from results(0).
            ResponseMessage = CType(results(1),String)
            ' Returns the DataSet, or Nothing if the reply had none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' ResponseMessage is passed ByVal here, so any value the server sends back arrives only in
        ''' the completion event.
        ''' </summary>
        Public Overloads Sub checkUpdatesAsync(ByVal UniqueCode As String, ByVal ResponseMessage As String, ByVal BundleNumber As Integer, ByVal ResellerNumber As Integer)
            Me.checkUpdatesAsync(UniqueCode, ResponseMessage, BundleNumber, ResellerNumber, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback delegate on first use.
        ''' </summary>
        Public Overloads Sub checkUpdatesAsync(ByVal UniqueCode As String, ByVal ResponseMessage As String, ByVal BundleNumber As Integer, ByVal ResellerNumber As Integer, ByVal userState As Object)
            If (Me.checkUpdatesOperationCompleted Is Nothing) Then
                Me.checkUpdatesOperationCompleted = AddressOf Me.OncheckUpdatesOperationCompleted
            End If
            ' Queues the four values in signature order.
            Me.InvokeAsync("checkUpdates", New Object() {UniqueCode, ResponseMessage, BundleNumber, ResellerNumber}, Me.checkUpdatesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion of checkUpdates into its typed event.
        ''' </summary>
        Private Sub OncheckUpdatesOperationCompleted(ByVal arg As Object)
            ' No subscriber means the reply is dropped.
            If (Not (Me.checkUpdatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent checkUpdatesCompleted(Me, New checkUpdatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends UniqueCode, two Integers and objectID, and gets a String back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/getProceesedObject", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getProceesedObject(ByVal UniqueCode As String, ByVal BundleNumber As Integer, ByVal ResellerNumber As Integer, ByVal objectID As String) As String
            ' The Integers are serialized as XML numbers, so they must fit the Int32 range before
            ' the call.
            Dim results() As Object = Me.Invoke("getProceesedObject", New Object() {UniqueCode, BundleNumber, ResellerNumber, objectID})
            ' Returns the reply String unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts getProceesedObject with no userState.
        ''' </summary>
        Public Overloads Sub getProceesedObjectAsync(ByVal UniqueCode As String, ByVal BundleNumber As Integer, ByVal ResellerNumber As Integer, ByVal objectID As String)
            Me.getProceesedObjectAsync(UniqueCode, BundleNumber, ResellerNumber, objectID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Installs the completion delegate once.
        ''' </summary>
        Public Overloads Sub getProceesedObjectAsync(ByVal UniqueCode As String, ByVal BundleNumber As Integer, ByVal ResellerNumber As Integer, ByVal objectID As String, ByVal userState As Object)
            If (Me.getProceesedObjectOperationCompleted Is Nothing) Then
                Me.getProceesedObjectOperationCompleted = AddressOf Me.OngetProceesedObjectOperationCompleted
            End If
            ' Returns before the server answers.
            Me.InvokeAsync("getProceesedObject", New Object() {UniqueCode, BundleNumber, ResellerNumber, objectID}, Me.getProceesedObjectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion of getProceesedObject into its typed event.
        ''' </summary>
        Private Sub OngetProceesedObjectOperationCompleted(ByVal arg As Object)
            ' Does nothing without a subscriber.
            If (Not (Me.getProceesedObjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getProceesedObjectCompleted(Me, New getProceesedObjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Eleven string parameters. ScheduleDate, expiryDate and sTime are plain text, so this
        ''' client does no date handling and sends whatever the caller formatted.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/scheduleMessage", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function scheduleMessage(ByVal UniqueCode As String, ByVal cUniqueCode As String, ByVal SMSMessage As String, ByVal Mobile As String, ByVal SenderName As String, ByVal msgType As String, ByVal TransCode As String, ByVal ScheduleDate As String, ByVal expiryDate As String, ByVal sTime As String, ByVal xUserHostComputer As String) As String
            ' The eleven values go in one array in signature order; inserting a parameter means
            ' updating this array and the async one to match.
            Dim results() As Object = Me.Invoke("scheduleMessage", New Object() {UniqueCode, cUniqueCode, SMSMessage, Mobile, SenderName, msgType, TransCode, ScheduleDate, expiryDate, sTime, xUserHostComputer})
            ' Returns the reply String.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts scheduleMessage with no userState; all eleven values pass straight through.
        ''' </summary>
        Public Overloads Sub scheduleMessageAsync(ByVal UniqueCode As String, ByVal cUniqueCode As String, ByVal SMSMessage As String, ByVal Mobile As String, ByVal SenderName As String, ByVal msgType As String, ByVal TransCode As String, ByVal ScheduleDate As String, ByVal expiryDate As String, ByVal sTime As String, ByVal xUserHostComputer As String)
            Me.scheduleMessageAsync(UniqueCode, cUniqueCode, SMSMessage, Mobile, SenderName, msgType, TransCode, ScheduleDate, expiryDate, sTime, xUserHostComputer, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback delegate on first use.
        ''' </summary>
        Public Overloads Sub scheduleMessageAsync(ByVal UniqueCode As String, ByVal cUniqueCode As String, ByVal SMSMessage As String, ByVal Mobile As String, ByVal SenderName As String, ByVal msgType As String, ByVal TransCode As String, ByVal ScheduleDate As String, ByVal expiryDate As String, ByVal sTime As String, ByVal xUserHostComputer As String, ByVal userState As Object)
            If (Me.scheduleMessageOperationCompleted Is Nothing) Then
                Me.scheduleMessageOperationCompleted = AddressOf Me.OnscheduleMessageOperationCompleted
            End If
            ' Queues the eleven values in the same order as the synchronous call.
            Me.InvokeAsync("scheduleMessage", New Object() {UniqueCode, cUniqueCode, SMSMessage, Mobile, SenderName, msgType, TransCode, ScheduleDate, expiryDate, sTime, xUserHostComputer}, Me.scheduleMessageOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion of scheduleMessage into its typed event.
        ''' </summary>
        Private Sub OnscheduleMessageOperationCompleted(ByVal arg As Object)
            ' Skipped when nothing is subscribed.
            If (Not (Me.scheduleMessageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent scheduleMessageCompleted(Me, New scheduleMessageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The standard three strings plus options, a Short, so the caller's value must fit -32768
        ''' to 32767 before the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/StaticDatabase", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StaticDatabase(ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String, ByVal options As Short) As String
            ' options is boxed as a Short in the array and serialized as an XML short.
            Dim results() As Object = Me.Invoke("StaticDatabase", New Object() {UniqueCode, CenteralValue, ComputerName, options})
            ' Returns the reply String.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts StaticDatabase with no userState.
        ''' </summary>
        Public Overloads Sub StaticDatabaseAsync(ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String, ByVal options As Short)
            Me.StaticDatabaseAsync(UniqueCode, CenteralValue, ComputerName, options, Nothing)
        End Sub
        
        ''' <summary>
        ''' Installs the completion delegate once.
        ''' </summary>
        Public Overloads Sub StaticDatabaseAsync(ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String, ByVal options As Short, ByVal userState As Object)
            If (Me.StaticDatabaseOperationCompleted Is Nothing) Then
                Me.StaticDatabaseOperationCompleted = AddressOf Me.OnStaticDatabaseOperationCompleted
            End If
            ' Queues the four values, options last.
            Me.InvokeAsync("StaticDatabase", New Object() {UniqueCode, CenteralValue, ComputerName, options}, Me.StaticDatabaseOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion of StaticDatabase into its typed event.
        ''' </summary>
        Private Sub OnStaticDatabaseOperationCompleted(ByVal arg As Object)
            ' No subscriber means the reply is dropped.
            If (Not (Me.StaticDatabaseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StaticDatabaseCompleted(Me, New StaticDatabaseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Eight strings, ending in xUserHostComputer, with a String reply. It has the same
        ''' parameters as AutoBulkSMS and differs only in operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/xSendBulkSMS", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function xSendBulkSMS(ByVal UniqueCode As String, ByVal cUniqueCode As String, ByVal SMSMessage As String, ByVal Mobile As String, ByVal SenderName As String, ByVal msgType As String, ByVal TransCode As String, ByVal xUserHostComputer As String) As String
            ' The operation name string is what distinguishes this request from AutoBulkSMS, since
            ' the argument arrays are identical.
            Dim results() As Object = Me.Invoke("xSendBulkSMS", New Object() {UniqueCode, cUniqueCode, SMSMessage, Mobile, SenderName, msgType, TransCode, xUserHostComputer})
            ' Returns the reply String.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts xSendBulkSMS with no userState.
        ''' </summary>
        Public Overloads Sub xSendBulkSMSAsync(ByVal UniqueCode As String, ByVal cUniqueCode As String, ByVal SMSMessage As String, ByVal Mobile As String, ByVal SenderName As String, ByVal msgType As String, ByVal TransCode As String, ByVal xUserHostComputer As String)
            Me.xSendBulkSMSAsync(UniqueCode, cUniqueCode, SMSMessage, Mobile, SenderName, msgType, TransCode, xUserHostComputer, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback delegate on first use.
        ''' </summary>
        Public Overloads Sub xSendBulkSMSAsync(ByVal UniqueCode As String, ByVal cUniqueCode As String, ByVal SMSMessage As String, ByVal Mobile As String, ByVal SenderName As String, ByVal msgType As String, ByVal TransCode As String, ByVal xUserHostComputer As String, ByVal userState As Object)
            If (Me.xSendBulkSMSOperationCompleted Is Nothing) Then
                Me.xSendBulkSMSOperationCompleted = AddressOf Me.OnxSendBulkSMSOperationCompleted
            End If
            ' Queues the eight values in signature order.
            Me.InvokeAsync("xSendBulkSMS", New Object() {UniqueCode, cUniqueCode, SMSMessage, Mobile, SenderName, msgType, TransCode, xUserHostComputer}, Me.xSendBulkSMSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion of xSendBulkSMS into its typed event.
        ''' </summary>
        Private Sub OnxSendBulkSMSOperationCompleted(ByVal arg As Object)
            ' Does nothing without a subscriber.
            If (Not (Me.xSendBulkSMSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent xSendBulkSMSCompleted(Me, New xSendBulkSMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same eight string parameters as xSendBulkSMS, sent under the AutoBulkSMS name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/AutoBulkSMS", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AutoBulkSMS(ByVal UniqueCode As String, ByVal cUniqueCode As String, ByVal SMSMessage As String, ByVal Mobile As String, ByVal SenderName As String, ByVal msgType As String, ByVal TransCode As String, ByVal xUserHostComputer As String) As String
            ' The array order must stay identical to the signature; Mobile and SenderName are
            ' adjacent and easy to swap.
            Dim results() As Object = Me.Invoke("AutoBulkSMS", New Object() {UniqueCode, cUniqueCode, SMSMessage, Mobile, SenderName, msgType, TransCode, xUserHostComputer})
            ' Returns the reply String.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts AutoBulkSMS with no userState.
        ''' </summary>
        Public Overloads Sub AutoBulkSMSAsync(ByVal UniqueCode As String, ByVal cUniqueCode As String, ByVal SMSMessage As String, ByVal Mobile As String, ByVal SenderName As String, ByVal msgType As String, ByVal TransCode As String, ByVal xUserHostComputer As String)
            Me.AutoBulkSMSAsync(UniqueCode, cUniqueCode, SMSMessage, Mobile, SenderName, msgType, TransCode, xUserHostComputer, Nothing)
        End Sub
        
        ''' <summary>
        ''' Installs the completion delegate once.
        ''' </summary>
        Public Overloads Sub AutoBulkSMSAsync(ByVal UniqueCode As String, ByVal cUniqueCode As String, ByVal SMSMessage As String, ByVal Mobile As String, ByVal SenderName As String, ByVal msgType As String, ByVal TransCode As String, ByVal xUserHostComputer As String, ByVal userState As Object)
            If (Me.AutoBulkSMSOperationCompleted Is Nothing) Then
                Me.AutoBulkSMSOperationCompleted = AddressOf Me.OnAutoBulkSMSOperationCompleted
            End If
            ' Returns at once; the reply arrives with AutoBulkSMSCompleted.
            Me.InvokeAsync("AutoBulkSMS", New Object() {UniqueCode, cUniqueCode, SMSMessage, Mobile, SenderName, msgType, TransCode, xUserHostComputer}, Me.AutoBulkSMSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion of AutoBulkSMS into its typed event.
        ''' </summary>
        Private Sub OnAutoBulkSMSOperationCompleted(ByVal arg As Object)
            ' Skipped when nothing is subscribed.
            If (Not (Me.AutoBulkSMSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AutoBulkSMSCompleted(Me, New AutoBulkSMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Seven strings: like xSendBulkSMS but without xUserHostComputer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/SendBulkSMS", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendBulkSMS(ByVal UniqueCode As String, ByVal cUniqueCode As String, ByVal SMSMessage As String, ByVal Mobile As String, ByVal SenderName As String, ByVal msgType As String, ByVal TransCode As String) As String
            ' Seven values in signature order, ending in TransCode.
            Dim results() As Object = Me.Invoke("SendBulkSMS", New Object() {UniqueCode, cUniqueCode, SMSMessage, Mobile, SenderName, msgType, TransCode})
            ' Returns the reply String.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts SendBulkSMS with no userState.
        ''' </summary>
        Public Overloads Sub SendBulkSMSAsync(ByVal UniqueCode As String, ByVal cUniqueCode As String, ByVal SMSMessage As String, ByVal Mobile As String, ByVal SenderName As String, ByVal msgType As String, ByVal TransCode As String)
            Me.SendBulkSMSAsync(UniqueCode, cUniqueCode, SMSMessage, Mobile, SenderName, msgType, TransCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback delegate on first use.
        ''' </summary>
        Public Overloads Sub SendBulkSMSAsync(ByVal UniqueCode As String, ByVal cUniqueCode As String, ByVal SMSMessage As String, ByVal Mobile As String, ByVal SenderName As String, ByVal msgType As String, ByVal TransCode As String, ByVal userState As Object)
            If (Me.SendBulkSMSOperationCompleted Is Nothing) Then
                Me.SendBulkSMSOperationCompleted = AddressOf Me.OnSendBulkSMSOperationCompleted
            End If
            ' Queues the seven values in the same order as the synchronous call.
            Me.InvokeAsync("SendBulkSMS", New Object() {UniqueCode, cUniqueCode, SMSMessage, Mobile, SenderName, msgType, TransCode}, Me.SendBulkSMSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion of SendBulkSMS into its typed event.
        ''' </summary>
        Private Sub OnSendBulkSMSOperationCompleted(ByVal arg As Object)
            ' No subscriber means the reply is dropped.
            If (Not (Me.SendBulkSMSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SendBulkSMSCompleted(Me, New SendBulkSMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-string request with a String reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/getResellerBill", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getResellerBill(ByVal uniqueCode As String) As String
            ' The lone value is wrapped in a one-element array.
            Dim results() As Object = Me.Invoke("getResellerBill", New Object() {uniqueCode})
            ' Returns the reply String.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts getResellerBill with no userState.
        ''' </summary>
        Public Overloads Sub getResellerBillAsync(ByVal uniqueCode As String)
            Me.getResellerBillAsync(uniqueCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Installs the completion delegate once.
        ''' </summary>
        Public Overloads Sub getResellerBillAsync(ByVal uniqueCode As String, ByVal userState As Object)
            If (Me.getResellerBillOperationCompleted Is Nothing) Then
                Me.getResellerBillOperationCompleted = AddressOf Me.OngetResellerBillOperationCompleted
            End If
            ' Returns before the server answers.
            Me.InvokeAsync("getResellerBill", New Object() {uniqueCode}, Me.getResellerBillOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion of getResellerBill into its typed event.
        ''' </summary>
        Private Sub OngetResellerBillOperationCompleted(ByVal arg As Object)
            ' Does nothing without a subscriber.
            If (Not (Me.getResellerBillCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getResellerBillCompleted(Me, New getResellerBillCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four strings plus qtyTransfer, a Long, with a String reply. The quantity can range up to
        ''' 9,223,372,036,854,775,807, and a negative value is sent unchanged because this side does
        ''' no check.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/AccountTransfer", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountTransfer(ByVal rUniqueCode As String, ByVal rUsername As String, ByVal rPassword As String, ByVal cUniqueCode As String, ByVal qtyTransfer As Long) As String
            ' qtyTransfer is boxed as Long and sent last, after cUniqueCode.
            Dim results() As Object = Me.Invoke("AccountTransfer", New Object() {rUniqueCode, rUsername, rPassword, cUniqueCode, qtyTransfer})
            ' Returns the reply String.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts AccountTransfer with no userState.
        ''' </summary>
        Public Overloads Sub AccountTransferAsync(ByVal rUniqueCode As String, ByVal rUsername As String, ByVal rPassword As String, ByVal cUniqueCode As String, ByVal qtyTransfer As Long)
            Me.AccountTransferAsync(rUniqueCode, rUsername, rPassword, cUniqueCode, qtyTransfer, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback delegate on first use.
        ''' </summary>
        Public Overloads Sub AccountTransferAsync(ByVal rUniqueCode As String, ByVal rUsername As String, ByVal rPassword As String, ByVal cUniqueCode As String, ByVal qtyTransfer As Long, ByVal userState As Object)
            If (Me.AccountTransferOperationCompleted Is Nothing) Then
                Me.AccountTransferOperationCompleted = AddressOf Me.OnAccountTransferOperationCompleted
            End If
            ' Queues the five values in signature order.
            Me.InvokeAsync("AccountTransfer", New Object() {rUniqueCode, rUsername, rPassword, cUniqueCode, qtyTransfer}, Me.AccountTransferOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion of AccountTransfer into its typed event.
        ''' </summary>
        Private Sub OnAccountTransferOperationCompleted(ByVal arg As Object)
            ' Skipped when nothing is subscribed.
            If (Not (Me.AccountTransferCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AccountTransferCompleted(Me, New AccountTransferCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a ResellerManagement object and receives one back, the way ModifyRegistration does
        ''' with ClientManagement.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/NewReseller", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NewReseller(ByVal smsNewReseller As ResellerManagement) As ResellerManagement
            ' The object is the only element of the argument array.
            Dim results() As Object = Me.Invoke("NewReseller", New Object() {smsNewReseller})
            ' Casts the first result to ResellerManagement; a Nothing reply gives Nothing.
            Return CType(results(0),ResellerManagement)
        End Function
        
        ''' <summary>
        ''' Starts NewReseller with no userState.
        ''' </summary>
        Public Overloads Sub NewResellerAsync(ByVal smsNewReseller As ResellerManagement)
            Me.NewResellerAsync(smsNewReseller, Nothing)
        End Sub
        
        ''' <summary>
        ''' Installs the completion delegate once.
        ''' </summary>
        Public Overloads Sub NewResellerAsync(ByVal smsNewReseller As ResellerManagement, ByVal userState As Object)
            If (Me.NewResellerOperationCompleted Is Nothing) Then
                Me.NewResellerOperationCompleted = AddressOf Me.OnNewResellerOperationCompleted
            End If
            ' Returns at once; the ResellerManagement reply arrives with the event.
            Me.InvokeAsync("NewReseller", New Object() {smsNewReseller}, Me.NewResellerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion of NewReseller into its typed event.
        ''' </summary>
        Private Sub OnNewResellerOperationCompleted(ByVal arg As Object)
            ' No subscriber means the reply is dropped.
            If (Not (Me.NewResellerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NewResellerCompleted(Me, New NewResellerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request and reply types as NewReseller, under the getReseller name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/getReseller", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getReseller(ByVal smsReseller As ResellerManagement) As ResellerManagement
            ' Only the operation name differs from NewReseller.
            Dim results() As Object = Me.Invoke("getReseller", New Object() {smsReseller})
            ' Casts the reply to ResellerManagement.
            Return CType(results(0),ResellerManagement)
        End Function
        
        ''' <summary>
        ''' Starts getReseller with no userState.
        ''' </summary>
        Public Overloads Sub getResellerAsync(ByVal smsReseller As ResellerManagement)
            Me.getResellerAsync(smsReseller, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback delegate on first use.
        ''' </summary>
        Public Overloads Sub getResellerAsync(ByVal smsReseller As ResellerManagement, ByVal userState As Object)
            If (Me.getResellerOperationCompleted Is Nothing) Then
                Me.getResellerOperationCompleted = AddressOf Me.OngetResellerOperationCompleted
            End If
            ' Returns before the server answers.
            Me.InvokeAsync("getReseller", New Object() {smsReseller}, Me.getResellerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion of getReseller into its typed event.
        ''' </summary>
        Private Sub OngetResellerOperationCompleted(ByVal arg As Object)
            ' Does nothing without a subscriber.
            If (Not (Me.getResellerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getResellerCompleted(Me, New getResellerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a DataSet first, then the usual three strings, and receives a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/downloadContacts", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function downloadContacts(ByVal smsDataset As System.Data.DataSet, ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String) As String
            ' The DataSet is the first element, so it is written first inside the request wrapper.
            Dim results() As Object = Me.Invoke("downloadContacts", New Object() {smsDataset, UniqueCode, CenteralValue, ComputerName})
            ' Returns the reply String.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts downloadContacts with no userState.
        ''' </summary>
        Public Overloads Sub downloadContactsAsync(ByVal smsDataset As System.Data.DataSet, ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String)
            Me.downloadContactsAsync(smsDataset, UniqueCode, CenteralValue, ComputerName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Installs the completion delegate once.
        ''' </summary>
        Public Overloads Sub downloadContactsAsync(ByVal smsDataset As System.Data.DataSet, ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String, ByVal userState As Object)
            If (Me.downloadContactsOperationCompleted Is Nothing) Then
                Me.downloadContactsOperationCompleted = AddressOf Me.OndownloadContactsOperationCompleted
            End If
            ' The DataSet reference is queued with the other values. Changing the DataSet while
            ' the call is pending can affect what gets sent, so callers should leave it alone
            ' until the event fires.
            Me.InvokeAsync("downloadContacts", New Object() {smsDataset, UniqueCode, CenteralValue, ComputerName}, Me.downloadContactsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion of downloadContacts into its typed event.
        ''' </summary>
        Private Sub OndownloadContactsOperationCompleted(ByVal arg As Object)
            ' Skipped when nothing is subscribed.
            If (Not (Me.downloadContactsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent downloadContactsCompleted(Me, New downloadContactsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameter list as downloadContacts, sent under the UpdateContacts name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/UpdateContacts", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateContacts(ByVal smsDataset As System.Data.DataSet, ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String) As String
            ' Only the operation name string separates this request from downloadContacts.
            Dim results() As Object = Me.Invoke("UpdateContacts", New Object() {smsDataset, UniqueCode, CenteralValue, ComputerName})
            ' Returns the reply String.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts UpdateContacts with no userState.
        ''' </summary>
        Public Overloads Sub UpdateContactsAsync(ByVal smsDataset As System.Data.DataSet, ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String)
            Me.UpdateContactsAsync(smsDataset, UniqueCode, CenteralValue, ComputerName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback delegate on first use.
        ''' </summary>
        Public Overloads Sub UpdateContactsAsync(ByVal smsDataset As System.Data.DataSet, ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String, ByVal userState As Object)
            If (Me.UpdateContactsOperationCompleted Is Nothing) Then
                Me.UpdateContactsOperationCompleted = AddressOf Me.OnUpdateContactsOperationCompleted
            End If
            ' Queues the DataSet and three strings in signature order; the DataSet should stay
            ' unchanged until completion.
            Me.InvokeAsync("UpdateContacts", New Object() {smsDataset, UniqueCode, CenteralValue, ComputerName}, Me.UpdateContactsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion of UpdateContacts into its typed event.
        ''' </summary>
        Private Sub OnUpdateContactsOperationCompleted(ByVal arg As Object)
            ' No subscriber means the reply is dropped.
            If (Not (Me.UpdateContactsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateContactsCompleted(Me, New UpdateContactsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Eight values: four strings, two Longs for MinRange and MaxRange, then specialHostData
        ''' and WhereStatementOnly, with a DataSet reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://lanronor.com/xsmsblast/generalDownload", RequestNamespace:="https://lanronor.com/xsmsblast/", ResponseNamespace:="https://lanronor.com/xsmsblast/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function generalDownload(ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String, ByVal password As String, ByVal MinRange As Long, ByVal MaxRange As Long, ByVal specialHostData As String, ByVal WhereStatementOnly As String) As System.Data.DataSet
            ' MinRange and MaxRange are not compared here; a minimum above the maximum is sent as
            ' is.
            Dim results() As Object = Me.Invoke("generalDownload", New Object() {UniqueCode, CenteralValue, ComputerName, password, MinRange, MaxRange, specialHostData, WhereStatementOnly})
            ' Returns the DataSet, or Nothing if the reply had none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts generalDownload with no userState.
        ''' </summary>
        Public Overloads Sub generalDownloadAsync(ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String, ByVal password As String, ByVal MinRange As Long, ByVal MaxRange As Long, ByVal specialHostData As String, ByVal WhereStatementOnly As String)
            Me.generalDownloadAsync(UniqueCode, CenteralValue, ComputerName, password, MinRange, MaxRange, specialHostData, WhereStatementOnly, Nothing)
        End Sub
        
        ''' <summary>
        ''' Installs the completion delegate once.
        ''' </summary>
        Public Overloads Sub generalDownloadAsync(ByVal UniqueCode As String, ByVal CenteralValue As String, ByVal ComputerName As String, ByVal password As String, ByVal MinRange As Long, ByVal MaxRange As Long, ByVal specialHostData As String, ByVal WhereStatementOnly As String, ByVal userState As Object)
            If (Me.generalDownloadOperationCompleted Is Nothing) Then
                Me.generalDownloadOperationCompleted = AddressOf Me.OngeneralDownloadOperationCompleted
            End If
            ' Queues the eight values in the same order as the synchronous call.
            Me.InvokeAsync("generalDownload", New Object() {UniqueCode, CenteralValue, ComputerName, password, MinRange, MaxRange, specialHostData, WhereStatementOnly}, Me.generalDownloadOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion of generalDownload into its typed event.
        ''' </summary>
        Private Sub OngeneralDownloadOperationCompleted(ByVal arg As Object)
            ' Does nothing without a subscriber.
            If (Not (Me.generalDownloadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent generalDownloadCompleted(Me, New generalDownloadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending asynchronous call started with this userState; its Completed event
        ''' is then raised with Cancelled set. Calls started through the overloads without userState
        ''' carry Nothing as their state.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether a URL counts as a local endpoint. The host must be localhost in any
        ''' letter case, and the port must be 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing or empty URL is treated as not local instead of being parsed.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' Parsing needs an absolute URI. A relative or malformed string makes the Uri
            ' constructor throw, and that exception propagates out of the constructor or the Url
            ' setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Example: host localhost on port 8080 passes both tests and returns True. The same
            ' host on HTTP's default port 80 fails the port test and returns False, as does any
            ' other host name, including a loopback address written in digits.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
