' Defines the XML shapes and the asynchronous completion results used when exchanging data with
' the xsmsblast web service. ClientManagement, ResellerManagement and BalanceResponse are plain
' property bags. XmlSerializer reads and writes their public get/set pairs as elements in the
' namespace set by XmlTypeAttribute, and no member validates or links one value to another. Every
' other class derives from AsyncCompletedEventArgs and keeps the object array of a finished call,
' together with its error, cancel flag and user state. Their Result getters, and ResponseMessage
' where present, throw for a failed or cancelled call before casting an array slot, so callers
' check Error or Cancelled first.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace xsmsblast
    
    ''' <summary>
    ''' Holds one client account as exchanged with the service: sign-in values, contact details,
    ''' activation flags and Short settings, all in one object. XmlSerializer needs the public
    ''' parameterless constructor this class gets implicitly, so adding a constructor with
    ''' parameters and no empty one would stop it from being serialized. Members missing from
    ''' incoming XML keep their type defaults: Nothing for strings, False for Booleans and 0 for
    ''' Shorts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://lanronor.example/xsmsblast/")>  _
    Public Class ClientManagement
        
        ''' <summary>
        ''' SerializableAttribute makes these private field names, not the property names, the
        ''' member names under runtime formatter serialization. XmlSerializer ignores the fields and
        ''' works only through the public properties.
        ''' </summary>
        Private sysMacAddressField As String
        
        Private activation_CodeField As String
        
        Private netSecurityNameAsnwerField As String
        
        Private netPasswordField As String
        
        Private netUsernameField As String
        
        ''' <summary>
        ''' isAccountActivation, isReseller and accStatus start as False, so XML that omits them
        ''' reads the same as XML that sends an explicit false.
        ''' </summary>
        Private isAccountActivationField As Boolean
        
        Private isResellerField As Boolean
        
        Private accStatusField As Boolean
        
        ''' <summary>
        ''' A Short holds -32768 to 32767. A larger number in the XML for registeredVersion makes
        ''' deserialization throw rather than wrap around.
        ''' </summary>
        Private registeredVersionField As Short
        
        Private usernameField As String
        
        Private passwordField As String
        
        Private companyNameField As String
        
        Private bundleNameField As String
        
        Private companyAddressField As String
        
        Private contactPersonField As String
        
        Private contactEmailField As String
        
        Private contactMobileField As String
        
        Private religionField As String
        
        Private countryField As String
        
        Private dOBField As String
        
        Private passwordHintField As String
        
        Private webAccessField As Short
        
        Private uniqueCodeField As String
        
        Private cUniqueCodeField As String
        
        Private bundleNoField As String
        
        Private resellerNoField As Short
        
        Private routeField As Short
        
        ''' <summary>
        ''' This field is a Boolean here but a String in ResellerManagement, even though both
        ''' classes expose a property named freshRegistration.
        ''' </summary>
        Private freshRegistrationField As Boolean
        
        Private messageReportField As String
        
        ''' <summary>
        ''' Each property below only returns or stores its backing field. XmlSerializer writes a
        ''' property only when it has both a public getter and a public setter, so dropping a setter
        ''' removes that value from both the XML sent and the XML read.
        ''' </summary>
        Public Property sysMacAddress() As String
            Get
                Return Me.sysMacAddressField
            End Get
            Set
                Me.sysMacAddressField = value
            End Set
        End Property
        
        Public Property Activation_Code() As String
            Get
                Return Me.activation_CodeField
            End Get
            Set
                Me.activation_CodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer uses the property name as the element name, so netSecurityNameAsnwer is
        ''' spelled exactly as the element it maps to. Renaming it changes that element name, and
        ''' XML that still carries the old name would leave the value unset.
        ''' </summary>
        Public Property netSecurityNameAsnwer() As String
            Get
                Return Me.netSecurityNameAsnwerField
            End Get
            Set
                Me.netSecurityNameAsnwerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' netPassword and netUsername map to their own elements, separate from password and
        ''' username further down. Nothing in this class copies a value from one pair to the other.
        ''' </summary>
        Public Property netPassword() As String
            Get
                Return Me.netPasswordField
            End Get
            Set
                Me.netPasswordField = value
            End Set
        End Property
        
        Public Property netUsername() As String
            Get
                Return Me.netUsernameField
            End Get
            Set
                Me.netUsernameField = value
            End Set
        End Property
        
        Public Property isAccountActivation() As Boolean
            Get
                Return Me.isAccountActivationField
            End Get
            Set
                Me.isAccountActivationField = value
            End Set
        End Property
        
        Public Property IsReseller() As Boolean
            Get
                Return Me.isResellerField
            End Get
            Set
                Me.isResellerField = value
            End Set
        End Property
        
        Public Property accStatus() As Boolean
            Get
                Return Me.accStatusField
            End Get
            Set
                Me.accStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' registeredVersion is a Short with a default of 0 when the element is absent.
        ''' BalanceResponse carries a separate Short of the same name, and nothing here syncs the
        ''' two.
        ''' </summary>
        Public Property registeredVersion() As Short
            Get
                Return Me.registeredVersionField
            End Get
            Set
                Me.registeredVersionField = value
            End Set
        End Property
        
        Public Property username() As String
            Get
                Return Me.usernameField
            End Get
            Set
                Me.usernameField = value
            End Set
        End Property
        
        Public Property password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        Public Property companyName() As String
            Get
                Return Me.companyNameField
            End Get
            Set
                Me.companyNameField = value
            End Set
        End Property
        
        Public Property bundleName() As String
            Get
                Return Me.bundleNameField
            End Get
            Set
                Me.bundleNameField = value
            End Set
        End Property
        
        Public Property companyAddress() As String
            Get
                Return Me.companyAddressField
            End Get
            Set
                Me.companyAddressField = value
            End Set
        End Property
        
        Public Property contactPerson() As String
            Get
                Return Me.contactPersonField
            End Get
            Set
                Me.contactPersonField = value
            End Set
        End Property
        
        Public Property contactEmail() As String
            Get
                Return Me.contactEmailField
            End Get
            Set
                Me.contactEmailField = value
            End Set
        End Property
        
        Public Property contactMobile() As String
            Get
                Return Me.contactMobileField
            End Get
            Set
                Me.contactMobileField = value
            End Set
        End Property
        
        Public Property religion() As String
            Get
                Return Me.religionField
            End Get
            Set
                Me.religionField = value
            End Set
        End Property
        
        Public Property country() As String
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DOB is a String, so whatever text arrives is kept as it is. No date parsing or format
        ''' check happens in this class.
        ''' </summary>
        Public Property DOB() As String
            Get
                Return Me.dOBField
            End Get
            Set
                Me.dOBField = value
            End Set
        End Property
        
        Public Property passwordHint() As String
            Get
                Return Me.passwordHintField
            End Get
            Set
                Me.passwordHintField = value
            End Set
        End Property
        
        ''' <summary>
        ''' webAccess is a Short rather than a Boolean, so it can carry more than two states. It
        ''' defaults to 0 when the element is missing.
        ''' </summary>
        Public Property webAccess() As Short
            Get
                Return Me.webAccessField
            End Get
            Set
                Me.webAccessField = value
            End Set
        End Property
        
        Public Property uniqueCode() As String
            Get
                Return Me.uniqueCodeField
            End Get
            Set
                Me.uniqueCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' cUniqueCode and uniqueCode are distinct elements, and setting one leaves the other
        ''' unchanged.
        ''' </summary>
        Public Property cUniqueCode() As String
            Get
                Return Me.cUniqueCodeField
            End Get
            Set
                Me.cUniqueCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' BundleNo is text while resellerNo and route are Shorts. For example, an incoming "007"
        ''' stays "007" in BundleNo, but the same text read into route becomes 7.
        ''' </summary>
        Public Property BundleNo() As String
            Get
                Return Me.bundleNoField
            End Get
            Set
                Me.bundleNoField = value
            End Set
        End Property
        
        Public Property resellerNo() As Short
            Get
                Return Me.resellerNoField
            End Get
            Set
                Me.resellerNoField = value
            End Set
        End Property
        
        Public Property route() As Short
            Get
                Return Me.routeField
            End Get
            Set
                Me.routeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XML booleans accept true, false, 1 or 0. The same-named member in ResellerManagement is
        ''' a String, so moving this value between the two classes needs an explicit conversion.
        ''' </summary>
        Public Property freshRegistration() As Boolean
            Get
                Return Me.freshRegistrationField
            End Get
            Set
                Me.freshRegistrationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' messageReport is free text with no length or format rule applied here.
        ''' </summary>
        Public Property messageReport() As String
            Get
                Return Me.messageReportField
            End Get
            Set
                Me.messageReportField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a reseller's account, branding text and payment details as the service sends and
    ''' receives them. Every member except isActivateClient is a String, so values such as ptqty and
    ''' ptamt arrive unparsed, and any conversion is left to the code that reads them. Like
    ''' ClientManagement, this class depends on its implicit parameterless constructor for
    ''' XmlSerializer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://lanronor.example/xsmsblast/")>  _
    Public Class ResellerManagement
        
        ''' <summary>
        ''' isActivateClient is the only Boolean in this class, and it reads as False when its
        ''' element is absent.
        ''' </summary>
        Private isActivateClientField As Boolean
        
        Private webusernameField As String
        
        Private emailAddressField As String
        
        Private companywebSiteField As String
        
        Private mobileNumberField As String
        
        Private uniqueCodeField As String
        
        Private resellerCodeField As String
        
        Private companyNameField As String
        
        Private passwordField As String
        
        Private companyAddressField As String
        
        Private splashScreenField As String
        
        Private aboutusScreenField As String
        
        Private showResellerModuleField As String
        
        ''' <summary>
        ''' freshRegistration is text here, unlike the Boolean of the same name in ClientManagement.
        ''' Because each class is its own XML type, XmlSerializer treats the two as unrelated.
        ''' </summary>
        Private freshRegistrationField As String
        
        Private messageReportField As String
        
        Private passwordHintField As String
        
        Private paaccountNameField As String
        
        Private paaccountNumberField As String
        
        Private pabankBranchField As String
        
        Private pabankNameField As String
        
        Private pacurrencyNameField As String
        
        Private paMessageField As String
        
        Private ptqtyField As String
        
        Private ptamtField As String
        
        Public Property isActivateClient() As Boolean
            Get
                Return Me.isActivateClientField
            End Get
            Set
                Me.isActivateClientField = value
            End Set
        End Property
        
        Public Property webusername() As String
            Get
                Return Me.webusernameField
            End Get
            Set
                Me.webusernameField = value
            End Set
        End Property
        
        Public Property emailAddress() As String
            Get
                Return Me.emailAddressField
            End Get
            Set
                Me.emailAddressField = value
            End Set
        End Property
        
        Public Property companywebSite() As String
            Get
                Return Me.companywebSiteField
            End Get
            Set
                Me.companywebSiteField = value
            End Set
        End Property
        
        Public Property mobileNumber() As String
            Get
                Return Me.mobileNumberField
            End Get
            Set
                Me.mobileNumberField = value
            End Set
        End Property
        
        Public Property uniqueCode() As String
            Get
                Return Me.uniqueCodeField
            End Get
            Set
                Me.uniqueCodeField = value
            End Set
        End Property
        
        Public Property resellerCode() As String
            Get
                Return Me.resellerCodeField
            End Get
            Set
                Me.resellerCodeField = value
            End Set
        End Property
        
        Public Property companyName() As String
            Get
                Return Me.companyNameField
            End Get
            Set
                Me.companyNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Password begins with a capital P here but with a lower-case p in ClientManagement, so
        ''' the two classes read and write differently named elements for it.
        ''' </summary>
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        Public Property companyAddress() As String
            Get
                Return Me.companyAddressField
            End Get
            Set
                Me.companyAddressField = value
            End Set
        End Property
        
        Public Property splashScreen() As String
            Get
                Return Me.splashScreenField
            End Get
            Set
                Me.splashScreenField = value
            End Set
        End Property
        
        Public Property aboutusScreen() As String
            Get
                Return Me.aboutusScreenField
            End Get
            Set
                Me.aboutusScreenField = value
            End Set
        End Property
        
        ''' <summary>
        ''' showResellerModule is stored as a String, so any flag-like value it carries is compared
        ''' as text by whoever reads it. For example, "1" and "true" are different strings here.
        ''' </summary>
        Public Property showResellerModule() As String
            Get
                Return Me.showResellerModuleField
            End Get
            Set
                Me.showResellerModuleField = value
            End Set
        End Property
        
        Public Property freshRegistration() As String
            Get
                Return Me.freshRegistrationField
            End Get
            Set
                Me.freshRegistrationField = value
            End Set
        End Property
        
        Public Property messageReport() As String
            Get
                Return Me.messageReportField
            End Get
            Set
                Me.messageReportField = value
            End Set
        End Property
        
        Public Property passwordHint() As String
            Get
                Return Me.passwordHintField
            End Get
            Set
                Me.passwordHintField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The members from paaccountName through paMessage are independent strings. Nothing checks
        ''' that they are all set together or that they agree with each other.
        ''' </summary>
        Public Property paaccountName() As String
            Get
                Return Me.paaccountNameField
            End Get
            Set
                Me.paaccountNameField = value
            End Set
        End Property
        
        Public Property paaccountNumber() As String
            Get
                Return Me.paaccountNumberField
            End Get
            Set
                Me.paaccountNumberField = value
            End Set
        End Property
        
        Public Property pabankBranch() As String
            Get
                Return Me.pabankBranchField
            End Get
            Set
                Me.pabankBranchField = value
            End Set
        End Property
        
        Public Property pabankName() As String
            Get
                Return Me.pabankNameField
            End Get
            Set
                Me.pabankNameField = value
            End Set
        End Property
        
        Public Property pacurrencyName() As String
            Get
                Return Me.pacurrencyNameField
            End Get
            Set
                Me.pacurrencyNameField = value
            End Set
        End Property
        
        Public Property paMessage() As String
            Get
                Return Me.paMessageField
            End Get
            Set
                Me.paMessageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ptqty and ptamt are text, so a value such as "1,000" passes through unchanged. Turning
        ''' either one into a number is up to the reader.
        ''' </summary>
        Public Property ptqty() As String
            Get
                Return Me.ptqtyField
            End Get
            Set
                Me.ptqtyField = value
            End Set
        End Property
        
        Public Property ptamt() As String
            Get
                Return Me.ptamtField
            End Get
            Set
                Me.ptamtField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the balance data returned through GetBalanceCompletedEventArgs and
    ''' GetBalanceExtraCompletedEventArgs. creditBalance is a Long while the other counters are
    ''' Shorts, and the message members are free text. A missing element leaves its member at the
    ''' default: 0, False or Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://lanronor.example/xsmsblast/")>  _
    Public Class BalanceResponse
        
        Private resellerField As Short
        
        Private balanceMessageField As String
        
        Private showResellerField As String
        
        Private messageAlertField As String
        
        Private displayMessageField As String
        
        ''' <summary>
        ''' A Long spans roughly plus or minus 9.2 quintillion, so creditBalance does not share the
        ''' 32767 ceiling of the Short members beside it.
        ''' </summary>
        Private creditBalanceField As Long
        
        Private registeredVersionField As Short
        
        Private freezeBundleField As Short
        
        ''' <summary>
        ''' responseStatus defaults to False, so a response whose XML lacks this element reads the
        ''' same as one that reports false.
        ''' </summary>
        Private responseStatusField As Boolean
        
        Public Property reseller() As Short
            Get
                Return Me.resellerField
            End Get
            Set
                Me.resellerField = value
            End Set
        End Property
        
        Public Property BalanceMessage() As String
            Get
                Return Me.balanceMessageField
            End Get
            Set
                Me.balanceMessageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' showReseller is text even though reseller is a Short. The two are stored separately, and
        ''' nothing keeps them consistent.
        ''' </summary>
        Public Property showReseller() As String
            Get
                Return Me.showResellerField
            End Get
            Set
                Me.showResellerField = value
            End Set
        End Property
        
        Public Property MessageAlert() As String
            Get
                Return Me.messageAlertField
            End Get
            Set
                Me.messageAlertField = value
            End Set
        End Property
        
        Public Property displayMessage() As String
            Get
                Return Me.displayMessageField
            End Get
            Set
                Me.displayMessageField = value
            End Set
        End Property
        
        Public Property creditBalance() As Long
            Get
                Return Me.creditBalanceField
            End Get
            Set
                Me.creditBalanceField = value
            End Set
        End Property
        
        Public Property registeredVersion() As Short
            Get
                Return Me.registeredVersionField
            End Get
            Set
                Me.registeredVersionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' freezeBundle is a Short with a default of 0, so an absent element and an explicit 0 look
        ''' the same.
        ''' </summary>
        Public Property freezeBundle() As Short
            Get
                Return Me.freezeBundleField
            End Get
            Set
                Me.freezeBundleField = value
            End Set
        End Property
        
        Public Property responseStatus() As Boolean
            Get
                Return Me.responseStatusField
            End Get
            Set
                Me.responseStatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Packages the outcome of an asynchronous getxhmo call. The base class keeps the error, cancel
    ''' flag and user state, and this class adds the raw result array, whose first slot holds the
    ''' returned String. DesignerCategory("code") makes Visual Studio open the file in the code
    ''' editor rather than a designer. DebuggerStepThrough makes the debugger step over these
    ''' members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getxhmoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This field holds the very array passed to the constructor, not a copy. Any later change
        ''' to that array by its owner therefore shows through Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend limits construction to this assembly. The constructor does not check results, so
        ''' a Nothing or empty array only fails later, when Result indexes it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passing exception and cancelled to the base class lets Error, Cancelled and
            ' RaiseExceptionIfNecessary report them.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws a TargetInvocationException wrapping Error when an error was stored,
                ' otherwise an InvalidOperationException when the call was cancelled. The cast
                ' below therefore runs only for a call that completed.
                Me.RaiseExceptionIfNecessary
                ' With Option Strict Off, CType on an Object uses the runtime string conversion:
                ' Nothing stays Nothing, and a non-string value such as 5 becomes "5". If results
                ' is Nothing this throws NullReferenceException, and if it is empty it throws
                ' IndexOutOfRangeException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of getSet10DaysMore with the same layout as getxhmoCompletedEventArgs.
    ''' Result reads slot 0 as a String only after the error and cancel check passes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getSet10DaysMoreCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Reading Result twice converts slot 0 twice. The array is not consumed, so both
                ' reads return equal text.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of setxhmo. Its Result is a Boolean converted from slot 0 of the stored
    ''' array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class setxhmoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' The runtime Boolean conversion turns a Nothing slot into False, so Result alone
                ' cannot tell a missing value from an explicit False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of getExpiryDetails, whose slot 0 holds a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getExpiryDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast to DataSet is a reference conversion. A DataSet comes back as the same
                ' instance, Nothing stays Nothing, and any other type throws InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of getDataSet. A Nothing slot reaches the caller as Nothing, so reading
    ''' Tables on the result without a check would throw NullReferenceException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Every read returns the same DataSet object, so rows changed through one read are
                ' visible through the next.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of getRoute, whose slot 0 holds a DataSet read through the same
    ''' error-first getter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getRouteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of grantDBNetRight, whose slot 0 is read as a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class grantDBNetRightCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of check4dbNetRight, whose slot 0 is read as a String after the error and
    ''' cancel check.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class check4dbNetRightCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of getTextLevel, whose slot 0 is read as a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getTextLevelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of SetAddressHistory, whose slot 0 is converted to a Boolean.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetAddressHistoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A String slot of "True" or "False" also converts here under Option Strict Off,
                ' while text that is not a Boolean or a number throws InvalidCastException.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of getkeyRelease, whose slot 0 is read as a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getkeyReleaseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of SetDataLevel, whose slot 0 is converted to a Boolean, with Nothing read
    ''' as False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetDataLevelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of ModifyRegistration, whose slot 0 holds a ClientManagement object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ModifyRegistrationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ClientManagement
            Get
                Me.RaiseExceptionIfNecessary
                ' Cast as a reference, so Result returns the same ClientManagement instance on
                ' each read, and edits made to it persist between reads.
                Return CType(Me.results(0),ClientManagement)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of ResetPassword, whose slot 0 is converted to a Boolean.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ResetPasswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of getRegistration. Like ModifyRegistrationCompletedEventArgs, slot 0
    ''' holds a ClientManagement object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getRegistrationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ClientManagement
            Get
                Me.RaiseExceptionIfNecessary
                ' A slot holding anything other than a ClientManagement or Nothing throws
                ' InvalidCastException here.
                Return CType(Me.results(0),ClientManagement)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of forgottenPassword, whose slot 0 is read as a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class forgottenPasswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of changePassword, whose slot 0 is read as a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class changePasswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of getNCTUpdates, whose slot 0 holds a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getNCTUpdatesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of setNCTUpdates, whose slot 0 is converted to a Boolean.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class setNCTUpdatesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of GetBalance, whose slot 0 holds a BalanceResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBalanceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BalanceResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' The BalanceResponse comes back by reference. A Nothing slot yields Nothing, so
                ' reading creditBalance on it without a check would throw NullReferenceException.
                Return CType(Me.results(0),BalanceResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of GetBalanceExtra. It has the same result type as
    ''' GetBalanceCompletedEventArgs but is a separate class, so the two cannot be cast to each
    ''' other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBalanceExtraCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BalanceResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BalanceResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of xcheckUpdates, which needs two result slots: slot 0 holds a DataSet and
    ''' slot 1 a String. For example, a results array of {ds, "msg"} gives Result = ds and
    ''' ResponseMessage = "msg".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class xcheckUpdatesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result reads only slot 0, so it still works on a one-element array that would make
        ''' ResponseMessage fail.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
        
        ''' <summary>
        ''' ResponseMessage runs the same error and cancel check before indexing slot 1. An array
        ''' with fewer than two elements makes it throw IndexOutOfRangeException.
        ''' </summary>
        Public ReadOnly Property ResponseMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of checkUpdates, with the same two-slot layout as
    ''' xcheckUpdatesCompletedEventArgs: a DataSet first, then a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class checkUpdatesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
        
        Public ReadOnly Property ResponseMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 goes through the runtime string conversion, so a Nothing slot gives
                ' Nothing and a number gives its text form.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of getProceesedObject, whose slot 0 is read as a String. The class name
    ''' keeps that exact spelling.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getProceesedObjectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of scheduleMessage, whose slot 0 is read as a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class scheduleMessageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of StaticDatabase, whose slot 0 is read as a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class StaticDatabaseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of xSendBulkSMS, whose slot 0 is read as a String once the error and
    ''' cancel check passes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class xSendBulkSMSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of AutoBulkSMS, using the same single-slot String layout as
    ''' xSendBulkSMSCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AutoBulkSMSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A cancelled AutoBulkSMS call never reaches this line, because
                ' RaiseExceptionIfNecessary throws InvalidOperationException first.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
