Imports System.ComponentModel

''' <summary>
''' Time picker that opens on the current time. While it has focus it writes HoverMessage into
''' HoverControl, and on losing focus it writes HoverMessageLeave there.
''' </summary>
Public Class NorvinixTimePicker
    Dim _Initialize2CurrentDate As Boolean = True
    ''' <summary>
    ''' Determines whether the control can be initialized with date
    ''' </summary>
    ''' <value> true if initialize 2 current date; otherwise, false.</value>
    <CategoryAttribute("Norvinix"), DefaultValueAttribute(0), Description("Determines whether the control can be initialized with date")> _
    Public Property Initialize2CurrentDate() As Boolean
        Get
            Return _Initialize2CurrentDate
        End Get
        Set(ByVal Value As Boolean)
            _Initialize2CurrentDate = Value
            ' Setting the property to False leaves the shown time as it is.
            If Value Then Me.Value = Date.Now
        End Set
    End Property
    Dim _ToolTipText As String = ""
    Dim ToolTip As ToolTip = New ToolTip
    Dim _ToolTipBallon As Boolean = True
    Dim _HoverMessage As String = ""
    Dim _HoverMessageLeave As String = ""
    Dim _HoverControl As Control = Nothing
    Dim _fixCurrentDate As Boolean

    ''' <summary>
    ''' Specify Hover Control
    ''' </summary>
    ''' <value>  Specify Hover Control in which hover message will be displayed on</value>
    <CategoryAttribute("Norvinix"), DefaultValueAttribute(0), Description("Specify Hover Control in which hover message will be displayed on")> _
        Public Property HoverControl() As Control
        Get
            Return _HoverControl
        End Get
        Set(ByVal Value As Control)
            _HoverControl = Value
            ' Captures the hover control's text at assignment time so losing focus restores it.
            ' Setting HoverMessageLeave before HoverControl gets overwritten by this line.
            If _HoverControl IsNot Nothing Then _HoverMessageLeave = Value.Text
        End Set
    End Property

    ''' <summary>
    '''  Gets or sets the hover message on leave.
    ''' </summary>
    ''' <value> The Hover Message On Leave.</value>
    <CategoryAttribute("Norvinix"), DefaultValueAttribute(0), Description("Specify Hover Message")> _
    Public Property HoverMessageLeave() As String
        Get
            Return _HoverMessageLeave
        End Get
        Set(ByVal Value As String)
            _HoverMessageLeave = Value
        End Set
    End Property

    ''' <summary>
    '''  Gets or sets the hover message.
    ''' </summary>
    ''' <value> The Hover Message.</value>
    <CategoryAttribute("Norvinix"), DefaultValueAttribute(0), Description("Specify Hover Message")> _
    Public Property HoverMessage() As String
        Get
            Return _HoverMessage
        End Get
        Set(ByVal Value As String)
            _HoverMessage = Value
        End Set
    End Property

    ''' <summary>
    '''  Gets or sets the tool tip ballon.
    ''' </summary>
    ''' <value> if set to <c>true</c> [tool tip ballon].</value>
    <CategoryAttribute("Norvinix"), DefaultValueAttribute(0), Description("Tool Tip Value")> _
    Public Property ToolTipBallon() As Boolean
        Get
            Return _ToolTipBallon
        End Get
        Set(ByVal Value As Boolean)
            _ToolTipBallon = Value
            ' Applied at once to the one ToolTip instance this control owns.
            ToolTip.IsBalloon = Value
        End Set
    End Property

    ''' <summary>
    ''' a value indicates whether to fix the current shown date value of the control
    ''' </summary>
    Public Property fixCurrentDate() As Boolean
        Get
            Return _fixCurrentDate
        End Get
        Set(ByVal Value As Boolean)
            _fixCurrentDate = Value
        End Set
    End Property

    ''' <summary>
    ''' the  tool tip value attached to the control
    ''' </summary>
    ''' <value>the  tool tip value attached to the control</value>
    <CategoryAttribute("Norvinix"), DefaultValueAttribute(0), Description("Tool Tip Text")> _
    Public Property ToolTipValue() As String
        Get
            Return _ToolTipText
        End Get
        Set(ByVal Value As String)
            _ToolTipText = Value
            ToolTip.SetToolTip(Me, Value)
        End Set
    End Property

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ToolTip.SetToolTip(Me, _ToolTipText)
        ToolTip.IsBalloon = _ToolTipBallon

        ' Time format with an up-down spinner in place of the calendar drop-down.
        Me.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.ShowUpDown = True
        ' The constructor always starts on the current time, whatever Initialize2CurrentDate is
        ' later set to.
        Me.Value = Date.Now
    End Sub

    Private Sub NorvinixTimePicker_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        ' An empty HoverMessage leaves HoverControl's text untouched.
        If _HoverControl IsNot Nothing AndAlso _HoverMessage <> "" Then _HoverControl.Text = _HoverMessage
    End Sub

    Private Sub NorvinixTimePicker_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        ' An empty leave message leaves whatever text HoverControl has, including the focus
        ' message.
        If _HoverControl IsNot Nothing AndAlso _HoverMessageLeave <> "" Then _HoverControl.Text = _HoverMessageLeave

    End Sub

    Private Sub NorvinixTimePicker_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ToolTip.Dispose()
    End Sub


End Class
