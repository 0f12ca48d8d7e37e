Option Explicit On
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Text.RegularExpressions
''' <summary>
''' A TextBox whose behaviour comes from designer properties. It covers focus colours, a key filter,
''' Enter as Tab, search or save, caption-style username and password prompts, numbers shown in
''' words, live grid filtering and a uniqueness query exposed as SyntaxSQL. Almost all of the work
''' happens in the KeyPress, KeyUp/KeyDown and TextChanged handlers, which read the backing fields
''' that the properties set.
''' </summary>
Public Class NorvinixTextBox
    Inherits TextBox
    ''' <summary>
    ''' Character classes checked in KeyPress. NumbersOnly accepts digits, SpecialNumbers also
    ''' accepts + . - and comma, and MobileNumbers also accepts + and comma. Backspace passes under
    ''' each filter. AllCharacters applies no filter and also turns off the number-to-words display
    ''' in TextChanged.
    ''' </summary>
    Enum AllowedXter
        AllCharacters
        NumbersOnly
        SpecialNumbers
        MobileNumbers
    End Enum
    ''' <summary>
    ''' Chooses what TextBoxBaseDataInitializer writes into the box: the current user ID, the full
    ''' staff name, or nothing. TextChanged writes the same value back whenever the box becomes
    ''' blank.
    ''' </summary>
    Enum TextBoxInializerType
        TextBoxNone
        TextBoxUserID
        TextBoxStaffName
    End Enum
    ''' <summary>
    ''' Caption-prompt mode used by the key handler. TextUsername and TextPassword show
    ''' UsernameCaption or PasswordCaption while no real value is typed, and TextNone turns that
    ''' logic off.
    ''' </summary>
    Enum TextSpecialXterType
        TextNone
        TextUsername
        TextPassword
    End Enum
    ''' <summary>
    ''' Where-clause template for live grid filtering. Each occurrence of _AutoSeachSeperator inside
    ''' it is replaced by the current text, with single quotes doubled.
    ''' </summary>
    Private _SearchAutoComplete As String = ""
    Private _AllowSearchAutoComplete As Boolean = False
    ''' <summary>
    ''' Placeholder token searched for in the template. With this default, the template BookTitle
    ''' like '///???\\\%' and the text ab become BookTitle like 'ab%'.
    ''' </summary>
    Private _AutoSeachSeperator As String = "///???\\\"
    ''' <summary>
    ''' Mask applied once real password characters are present. It is assigned to the Char-typed
    ''' PasswordChar property, so only its first character takes effect.
    ''' </summary>
    Private PasswordXterText As String = "*"
    ''' <summary>
    ''' Applied on GotFocus and LostFocus. A Transparent value is swapped for White when it is used,
    ''' and the swap is stored back into the field.
    ''' </summary>
    Private _BackColorGotFocus As Color = Color.Yellow
    Private _BackColorLostFocus As Color = Color.White
    Private _SQLtag As String = ""
    Private _SQLstore As String = ""
    Private _CaptionMsg As String = ""
    Private _ControlObjectDisplayCaption As Control = Nothing
    Private _AllowCaption As Boolean = False
    Private _FormatString As String = "{0:N}"
    Private _AllowFormating As Boolean
    Private _ConvertToWord As System.Windows.Forms.Control
    Private _AlternativeConverString As String = ""
    Private _Authenticate As Boolean = False
    Private _AuthenticateMsg As String = "Required data have not being entered"
    Private _Currency As String = ""
    Private _dotSide As String = ""
    Private _ValueIsUnique As Boolean = False
    Private _ValueErrorMsg As String = ""
    Private _BaseField As String = ""
    Private _SyntaxSQL As String = ""
    Private _EnableEnterSearch As Boolean = False
    ''' <summary>
    ''' Container whose tagged child boxes receive the Enter-key search result. It starts as an
    ''' empty Control, so it is not Nothing unless a caller assigns Nothing.
    ''' </summary>
    Private _frm As New Control
    Private _SaveOnPressEnter As Boolean = False
    ''' <summary>
    ''' The Enter search casts this to NorvinixButton to read its captions. GoSave calls a method
    ''' named GoSave on it by name.
    ''' </summary>
    Private _Control2Change As Control
    Private _EncryptPassword As Boolean = False
    Private _DecryptPassword As Boolean = False
    Private _UndoCurrencyFormat As Boolean = False
    Private _GrdView As DataGridView
    Private _HoldingFilePath As Boolean = False
    ''' <summary>
    ''' When set, Enter acts as Tab and the rest of KeyPress is skipped for that key.
    ''' </summary>
    Private _UseEnterKey4Tab As Boolean
    Private _BaseSQL4Unique As String = ""
    Private _CharacterFilter As AllowedXter
    Private _SpecialSecurityEntry As TextSpecialXterType = TextSpecialXterType.TextNone
    Private _ToolTipText As String = ""
    ''' <summary>
    ''' Created by this control for itself, and disposed in the Disposed handler.
    ''' </summary>
    Private ToolTip As New ToolTip
    Private _ToolTipBallon As Boolean = True
    Private _FontOnPassword As Font
    Private _FontOnUsername As Font
    Private _FontOnNone As Font
    Private _UsernameCaption As String = "Enter Username"
    Private _PasswordCaption As String = "Enter Password"
    Private _TextBoxBaseDataInitializer As TextBoxInializerType = TextBoxInializerType.TextBoxNone
    Private _HoverMessage As String = ""
    Private _HoverMessageLeave As String = ""
    ''' <summary>
    ''' Its Text shows HoverMessage while the mouse rests on this box, and shows HoverMessageLeave
    ''' after the mouse leaves.
    ''' </summary>
    Private _HoverControl As Control = Nothing
    Private _NoClearStatus As Boolean = False
    ''' <summary>
    ''' Used instead of _BaseSQL4Unique when _BaseSQL4UniqueTabbed is True.
    ''' </summary>
    Private _BaseSQL4UniqueRestricted As String = ""
    Private _BaseSQL4UniqueTabbed As Boolean = False
    ''' <summary>
    ''' Registers the tooltip with its starting text, which is empty, and with balloon style.
    ''' ToolTipValue and ToolTipBallon later update the same ToolTip instance.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ToolTip.SetToolTip(Me, _ToolTipText)
        ToolTip.IsBalloon = _ToolTipBallon

    End Sub
    Private Sub NorvinixTextBox_Disposed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Disposed
        ToolTip.Dispose()
    End Sub
    ''' <summary>
    ''' Assigning a control also captures its current Text as HoverMessageLeave, so MouseLeave
    ''' restores whatever it showed before. Set HoverMessageLeave after this property to override
    ''' that captured text.
    ''' </summary>
    <Category("Norvinix"), Description("Specify Hover Control in which hover message will be displayed on"), DefaultValue(CObj(Nothing))> Public Property HoverControl() As Control
        Get
            Return _HoverControl
        End Get
        Set(ByVal value As Control)
            _HoverControl = value
            If _HoverControl IsNot Nothing Then
                _HoverMessageLeave = value.Text
            End If

        End Set
    End Property
    <Category("Norvinix"), Description("Specify Hover Message"), DefaultValue(CObj(Nothing))> Public Property HoverMessageLeave() As String
        Get
            Return _HoverMessageLeave
        End Get
        Set(ByVal value As String)
            _HoverMessageLeave = value

        End Set
    End Property
    <Category("Norvinix"), Description("Specify Hover Message"), DefaultValue(CObj(Nothing))> Public Property HoverMessage() As String
        Get
            Return _HoverMessage
        End Get
        Set(ByVal value As String)
            _HoverMessage = value

        End Set
    End Property
    ''' <summary>
    ''' Enter is turned into a Tab only while ScrollBars is None. See KeyPress.
    ''' </summary>
    <Category("Norvinix"), Description("Use Enter key in lieu of Tab"), DefaultValue(CObj(Nothing))> Public Property UseEnterKey4Tab() As Boolean
        Get
            Return _UseEnterKey4Tab
        End Get
        Set(ByVal value As Boolean)
            _UseEnterKey4Tab = value

        End Set
    End Property
    ''' <summary>
    ''' Font used while a caption prompt is shown, and also set directly when SpecialSecurityEntry
    ''' becomes TextNone.
    ''' </summary>
    <Category("Norvinix"), Description("The font in use when none is used"), DefaultValue(CObj(Nothing))> Public Property FontOnNone() As Font
        Get
            Return _FontOnNone
        End Get
        Set(ByVal value As Font)
            _FontOnNone = value
        End Set
    End Property
    <Category("Norvinix"), Description("The name to diaplay in textbox for password"), DefaultValue(CObj(Nothing))> Public Property PasswordCaption() As String
        Get
            Return _PasswordCaption
        End Get
        Set(ByVal value As String)
            _PasswordCaption = value
        End Set
    End Property
    <Category("Norvinix"), Description("The name to diaplay in textbox for username"), DefaultValue(CObj(Nothing))> Public Property UsernameCaption() As String
        Get
            Return _UsernameCaption
        End Get
        Set(ByVal value As String)
            _UsernameCaption = value
        End Set
    End Property
    <Category("Norvinix"), Description("The font in use when username is used"), DefaultValue(CObj(Nothing))> Public Property FontOnUsername() As Font
        Get
            Return _FontOnUsername
        End Get
        Set(ByVal value As Font)
            _FontOnUsername = value
        End Set
    End Property
    <Category("Norvinix"), Description("The font in use when password is used"), DefaultValue(CObj(Nothing))> Public Property FontOnPassword() As Font
        Get
            Return _FontOnPassword
        End Get
        Set(ByVal value As Font)
            _FontOnPassword = value
        End Set
    End Property
    ''' <summary>
    ''' Choosing a mode writes the matching caption into the box at once. A missing username or
    ''' password font defaults to the current Font at that moment, so set FontOnUsername and
    ''' FontOnPassword first if they should differ.
    ''' </summary>
    <Category("Norvinix"), Description("Set Password or Username for security system"), DefaultValue(CObj(Nothing))> Public Property SpecialSecurityEntry() As TextSpecialXterType
        Get
            Return _SpecialSecurityEntry
        End Get
        Set(ByVal value As TextSpecialXterType)
            _SpecialSecurityEntry = value
            If value = TextSpecialXterType.TextUsername Then
                Me.Text = _UsernameCaption
                If _FontOnUsername Is Nothing Then _FontOnUsername = Me.Font

            ElseIf value = TextSpecialXterType.TextPassword Then
                If _FontOnPassword Is Nothing Then _FontOnPassword = Me.Font
                Me.Text = _PasswordCaption
                ' A PasswordChar of Nothing is the null character, so the caption shows unmasked.
                ' The key handler applies PasswordXterText once real text appears.
                Me.PasswordChar = Nothing
            Else
                Me.Font = _FontOnNone
            End If

        End Set
    End Property
    ''' <summary>
    ''' Read on every KeyPress and in TextChanged, so a change takes effect on the next key.
    ''' </summary>
    <Category("Norvinix"), Description("Filter type of character entered into the textbox"), DefaultValue(CObj(Nothing))> Public Property EntryCharacterType() As AllowedXter
        Get
            Return _CharacterFilter
        End Get
        Set(ByVal value As AllowedXter)
            _CharacterFilter = value
        End Set
    End Property
    <Category("Norvinix"), Description("Tool Tip Value"), DefaultValue(CObj(Nothing))> Public Property ToolTipBallon() As Boolean
        Get
            Return _ToolTipBallon
        End Get
        Set(ByVal value As Boolean)
            _ToolTipBallon = value
            ' Kept in step with the shared ToolTip instance so the style applies without
            ' recreating it.
            ToolTip.IsBalloon = value
        End Set
    End Property
    <Category("Norvinix"), Description("Tool Tip Text"), DefaultValue(CObj(Nothing))> Public Property ToolTipValue() As String
        Get
            Return _ToolTipText
        End Get
        Set(ByVal value As String)
            _ToolTipText = value
            ' Re-registers the tooltip on this control, so the next hover shows the new text.
            ToolTip.SetToolTip(Me, value)
        End Set
    End Property
    <Category("Norvinix"), Description("This determines whether the control will be incharge of File path"), DefaultValue(CObj(Nothing))> Public Property HoldingFilePath() As Boolean
        Get
            Return _HoldingFilePath
        End Get
        Set(ByVal value As Boolean)
            _HoldingFilePath = value
        End Set
    End Property
    ''' <summary>
    ''' Placeholder searched for in SearchAutoComplete. It must match the token written in the
    ''' template exactly, and an empty or blank value stops the live search.
    ''' </summary>
    <Category("Norvinix"), Description("Provides what would be used as where clause to generate the grid. Eg. BookTitle like'///???\\\%' for both string and number or BookTitle ='///???\\\%' for string  or BookTitle=///???\\\ for numbers"), DefaultValue(CObj(Nothing))> Public Property AutoSeachSeperator() As String
        Get
            Return _AutoSeachSeperator
        End Get
        Set(ByVal value As String)
            _AutoSeachSeperator = value
        End Set
    End Property
    ''' <summary>
    ''' Its CommandText is read by name as the base query, and the grid is refilled on each text
    ''' change when live search is on.
    ''' </summary>
    <Category("Norvinix"), Description("The GridView that would be populated each time there is update in the database"), DefaultValue(CObj(Nothing))> Public Property GrdView() As DataGridView
        Get
            Return _GrdView
        End Get
        Set(ByVal value As DataGridView)
            _GrdView = value
        End Set
    End Property
    <Category("Norvinix"), Description("Determine whether the control would be use to auto search from the database and fill on the grid"), DefaultValue(CObj(Nothing))> Public Property SearchAutoCompleteAllow() As Boolean
        Get
            Return _AllowSearchAutoComplete
        End Get
        Set(ByVal value As Boolean)
            _AllowSearchAutoComplete = value
        End Set
    End Property
    ''' <summary>
    ''' Condition template appended to the grid query. It is joined with AND when the query already
    ''' contains where, and with WHERE otherwise.
    ''' </summary>
    <Category("Norvinix"), Description("Determine whether if you enter value should reflect on the grid through the database searches"), DefaultValue(CObj(Nothing))> Public Property SearchAutoComplete() As String
        Get
            Return _SearchAutoComplete
        End Get
        Set(ByVal value As String)
            _SearchAutoComplete = value
        End Set
    End Property
    <Category("Norvinix"), Description("Determine whether the control can be cleared during form clear"), DefaultValue(CObj(Nothing))> Public Property NoClearStatus() As Boolean
        Get
            Return _NoClearStatus
        End Get
        Set(ByVal value As Boolean)
            _NoClearStatus = value
        End Set
    End Property
    <Category("Norvinix"), Description("Determines whether the content of tool would be reformated to ordinary number during SQL generation"), DefaultValue(CObj(Nothing))> Public Property UndoCurrencyFormat() As Boolean
        Get
            Return _UndoCurrencyFormat
        End Get
        Set(ByVal value As Boolean)
            _UndoCurrencyFormat = value
        End Set
    End Property
    <Category("Norvinix"), Description("Determines whether the value of the control would be decrypted"), DefaultValue(CObj(Nothing))> Public Property DecryptPassword() As Boolean
        Get
            Return _DecryptPassword
        End Get
        Set(ByVal value As Boolean)
            _DecryptPassword = value
        End Set
    End Property
    <Category("Norvinix"), Description("Determines whether the value of the control would be encrypted"), DefaultValue(CObj(Nothing))> Public Property EncryptPassword() As Boolean
        Get
            Return _EncryptPassword
        End Get
        Set(ByVal value As Boolean)
            _EncryptPassword = value
        End Set
    End Property
    ''' <summary>
    ''' Searched by FillTaggedBox for tagged boxes to fill after an Enter search.
    ''' </summary>
    <Category("Norvinix"), Description("Base control that houses controls which are required to get SQL attention"), DefaultValue(CObj(Nothing))> Public Property frm() As Control
        Get
            Return _frm
        End Get
        Set(ByVal value As Control)
            _frm = value
        End Set
    End Property
    ''' <summary>
    ''' Writes the current user ID or staff name at once when chosen. TextChanged refills it
    ''' whenever the text is cleared or only spaces.
    ''' </summary>
    <Category("Norvinix"), Description("Determine whether the textbox would be used for UserID and Staffname Initialization"), DefaultValue(CObj(Nothing))> Public Property TextBoxBaseDataInitializer() As TextBoxInializerType
        Get
            Return _TextBoxBaseDataInitializer
        End Get
        Set(ByVal value As TextBoxInializerType)
            _TextBoxBaseDataInitializer = value
            If value = TextBoxInializerType.TextBoxUserID Then
                Me.Text = CLVar.UserID.ToString

            ElseIf value = TextBoxInializerType.TextBoxStaffName Then
                Me.Text = CLVar.StaffNameFull
            End If

        End Set
    End Property
    ''' <summary>
    ''' Rebuilt on each text change while ValueIsUnique is set and the chosen base SQL is not blank.
    ''' Otherwise it keeps the last query built, and it is emptied when no field name is available.
    ''' </summary>
    <Category("Norvinix"), Description("Complete SQL for data authentication"), DefaultValue(CObj(Nothing))> _
    ReadOnly Property SyntaxSQL() As String
        Get
            Return _SyntaxSQL
        End Get
    End Property
    ''' <summary>
    ''' Column compared in SyntaxSQL. When this is empty, the control's Tag is used instead.
    ''' </summary>
    <Category("Norvinix"), Description("Optional field which when chose, the system will not use tag for its field value on unique SQL"), DefaultValue(CObj(Nothing))> Public Property BaseField() As String
        Get
            Return _BaseField
        End Get
        Set(ByVal value As String)
            _BaseField = value
        End Set
    End Property
    <Category("Norvinix"), Description("Base SQL that would be used for validating unique value in the database"), DefaultValue(CObj(Nothing))> _
    Public Property BaseSQL4Unique() As String
        Get
            Return _BaseSQL4Unique
        End Get
        Set(ByVal value As String)
            _BaseSQL4Unique = value
        End Set
    End Property
    <Category("Norvinix"), Description("Base SQL for data authentication especially for primary key validation. This is often used when tab is used."), DefaultValue(CObj(Nothing))> Public Property BaseSQL4UniqueRestricted() As String
        Get
            Return _BaseSQL4UniqueRestricted
        End Get
        Set(ByVal value As String)
            _BaseSQL4UniqueRestricted = value
        End Set
    End Property
    ''' <summary>
    ''' True makes TextChanged build SyntaxSQL from BaseSQL4UniqueRestricted instead of
    ''' BaseSQL4Unique.
    ''' </summary>
    <Category("Norvinix"), Description("This determines whether to use SQL base for tabbed or not. True for tabbed"), DefaultValue(CObj(Nothing))> Public Property BaseSQL4UniqueTabbed() As Boolean
        Get
            Return _BaseSQL4UniqueTabbed
        End Get
        Set(ByVal value As Boolean)
            _BaseSQL4UniqueTabbed = value
        End Set
    End Property
    <Category("Norvinix"), Description("Determine whether input to this field must be unique in the database"), DefaultValue(CObj(Nothing))> Public Property ValueErrorMsg() As String
        Get
            Return _ValueErrorMsg
        End Get
        Set(ByVal value As String)
            _ValueErrorMsg = value
        End Set
    End Property
    <Category("Norvinix"), Description("Determine whether input to this field must be unique in the database"), DefaultValue(CObj(Nothing))> Public Property ValueIsUnique() As Boolean
        Get
            Return _ValueIsUnique
        End Get
        Set(ByVal value As Boolean)
            _ValueIsUnique = value
        End Set
    End Property
    ''' <summary>
    ''' Passed, together with Currency, to Number2Word before each conversion.
    ''' </summary>
    <Category("Norvinix"), Description("Coins name of the currency in use"), DefaultValue(CObj(Nothing))> Public Property dotSide() As String
        Get
            Return _dotSide
        End Get
        Set(ByVal value As String)
            _dotSide = value
        End Set
    End Property
    <Category("Norvinix"), Description("Currency Name of the currency in use"), DefaultValue(CObj(Nothing))> Public Property Currency() As String
        Get
            Return _Currency
        End Get
        Set(ByVal value As String)
            _Currency = value
        End Set
    End Property
    <Category("Norvinix"), Description("Alternatively store the converted value"), DefaultValue(CObj(Nothing))> ReadOnly Property AlternativeConverString() As String
        Get
            Return _AlternativeConverString
        End Get
    End Property
    <Category("Norvinix"), Description("Determine whether the box is required during database validation"), DefaultValue(CObj(Nothing))> Public Property Authenticate() As Boolean
        Get
            Return _Authenticate
        End Get
        Set(ByVal value As Boolean)
            _Authenticate = value
        End Set
    End Property
    <Category("Norvinix"), Description("Show the message that User would see if not entered was entered as this box is marked authenticated"), DefaultValue(CObj(Nothing))> Public Property AuthenticateMsg() As String
        Get
            Return _AuthenticateMsg
        End Get
        Set(ByVal value As String)
            _AuthenticateMsg = value
        End Set
    End Property
    ''' <summary>
    ''' Receives the words that Number2Word produces from the box's numeric text.
    ''' </summary>
    <Category("Norvinix"), Description("Control where the result of converted values are displayed"), DefaultValue(CObj(Nothing))> Public Property ConvertToDisplayWord() As System.Windows.Forms.Control
        Get
            Return _ConvertToWord
        End Get
        Set(ByVal value As System.Windows.Forms.Control)
            _ConvertToWord = value
        End Set
    End Property
    <Category("Norvinix"), Description("Changes BackColor of the control whenever the control get gets Focus"), DefaultValue(CObj(Nothing))> Public Property BackColorGotFocus() As Color
        Get
            Return _BackColorGotFocus
        End Get
        Set(ByVal value As Color)
            _BackColorGotFocus = value
        End Set
    End Property
    <Category("Norvinix"), Description("Changes BackColor of the control whenever the control get lost Focus"), DefaultValue(CObj(Nothing))> Public Property BackColorLostFocus() As Color
        Get
            Return _BackColorLostFocus
        End Get
        Set(ByVal value As Color)
            _BackColorLostFocus = value
        End Set
    End Property
    <Category("Norvinix"), Description("Store Additional SQL data required to effect database programming"), DefaultValue(CObj(Nothing))> Public Property SQLTag() As String
        Get
            Return _SQLtag
        End Get
        Set(ByVal value As String)
            _SQLtag = value
        End Set
    End Property
    <Category("Norvinix"), Description("Reserves for any other thing SQL that will facilitate database programming"), DefaultValue(CObj(Nothing))> Public Property SQLStore() As String
        Get
            Return _SQLstore
        End Get
        Set(ByVal value As String)
            _SQLstore = value
        End Set
    End Property
    <Category("Norvinix"), Description("Stores data you would like to see only at form's title bar whenever mouse moves over it"), DefaultValue(CObj(Nothing))> Public Property CaptionMsg() As String
        Get
            Return _CaptionMsg
        End Get
        Set(ByVal value As String)
            _CaptionMsg = value
        End Set
    End Property
    <Category("Norvinix"), Description("Allows you to choose the object where you want the caption to be displayed"), DefaultValue(CObj(Nothing))> Public Property ControlObjectDisplayCaption() As Control
        Get
            Return _ControlObjectDisplayCaption
        End Get
        Set(ByVal value As Control)
            _ControlObjectDisplayCaption = value
        End Set
    End Property
    <Category("Norvinix"), Description("Format string allows numbers to formated in a particular format"), DefaultValue(CObj(Nothing))> Public Property FormatString() As String
        Get
            Return _FormatString
        End Get
        Set(ByVal value As String)
            _FormatString = value
        End Set
    End Property
    <Category("Norvinix"), Description("Gives persmission for formating"), DefaultValue(CObj(Nothing))> Public Property AllowFormating() As Boolean
        Get
            Return _AllowFormating
        End Get
        Set(ByVal value As Boolean)
            _AllowFormating = value
        End Set
    End Property
    <Category("Norvinix"), Description("Allows caption to be displayed on the Object it is bound to"), DefaultValue(CObj(Nothing))> Public Property AllowCaption() As Boolean
        Get
            Return _AllowCaption
        End Get
        Set(ByVal value As Boolean)
            _AllowCaption = value
        End Set
    End Property
    <Category("Norvinix"), Description("Control needed to be changed each time update changes are activated")> Public Property Control2Change() As Control
        Get
            Return _Control2Change
        End Get
        Set(ByVal value As Control)
            _Control2Change = value
        End Set
    End Property
    ''' <summary>
    ''' Turning this on turns EnableEnterSearch off, and EnableEnterSearch does the reverse, so
    ''' Enter either searches or saves. Setting either one to False leaves the other unchanged.
    ''' </summary>
    <Category("Norvinix"), Description("Mark Control hanlde to enable Save "), DefaultValue(CObj(Nothing))> Public Property SaveOnPressEnter() As Boolean
        Get
            Return _SaveOnPressEnter
        End Get
        Set(ByVal value As Boolean)
            _SaveOnPressEnter = value
            If value <> False Then _EnableEnterSearch = Not value


        End Set
    End Property
    <Category("Norvinix"), Description("Determines whether the tool on enter key search and fill the form based on query generated"), DefaultValue(CObj(Nothing))> Public Property EnableEnterSearch() As Boolean
        Get
            Return _EnableEnterSearch
        End Get
        Set(ByVal value As Boolean)
            _EnableEnterSearch = value
            If value <> False Then _SaveOnPressEnter = Not value


        End Set
    End Property
    ''' <summary>
    ''' Target resolved by method name, so Control2Change only needs a GoSave method. Nothing
    ''' happens when no control is assigned.
    ''' </summary>
    Private Sub GoSave()
        If _Control2Change IsNot Nothing Then
            CLVar.GenTool.InvokeMethodByName(_Control2Change, "GoSave", NorvinixFunctions.FindTypeOption.TextOption)
        End If
    End Sub
    Private Sub NorvinixTextBox_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Me.GotFocus
        Try
            ' A TextBox throws on a transparent background, so White replaces Transparent. Any
            ' other failure is swallowed.
            If _BackColorGotFocus = Color.Transparent Then _BackColorGotFocus = Color.White
            Me.BackColor = _BackColorGotFocus
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Runs the Enter actions first (Tab substitute, search, then save) and the character filter
    ''' after them. The filter sees Enter too, so under a numeric filter Enter is also marked
    ''' handled.
    ''' </summary>
    Private Sub NorvinixTextBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress
        Dim templateXter As String = ""
        ' In the checks below, 13 is Enter and 8 is Backspace.
        Dim keyAscii As Double = AscW(e.KeyChar)
        ' Comparing ScrollBars with False holds only for None, so a box with scroll bars keeps its
        ' normal Enter.
        If keyAscii = 13 And _UseEnterKey4Tab And Me.ScrollBars = False Then
            ' Marking the key handled and leaving keeps Enter out of the box and out of the search
            ' and save branches.
            SendKeys.Send("{TAB}")
            e.Handled = True
            Exit Sub
        End If
        ' The search needs a grid query in CLVar.FillGrdSQL. Without one, Enter falls through to
        ' save or the filter.
        If keyAscii = 13 And _EnableEnterSearch And Trim(CLVar.FillGrdSQL) <> "" Then
            'AccessibleName can be 0 or 1 
            '0 stands for Condition Character Text 
            ' 1 stands for numbers
            Dim UniqueSQL As String
            UniqueSQL = ""
            ' AccessibleName is the value-type flag. Val of it gives 0 for empty or non-numeric
            ' text, and then the text is quoted. Any other number inserts Val(Text), so Tag
            ' CustID, AccessibleName 1 and text 17x give where CustID=17.
            If Val(Me.AccessibleName) = 0 Then
                UniqueSQL = CLVar.FillGrdSQL & " where " & Me.Tag & "='" & Me.Text.Replace("'", "''") & "'"
            Else

                UniqueSQL = CLVar.FillGrdSQL & " where " & Me.Tag & "=" & Val(Me.Text)

            End If
            If _frm IsNot Nothing Then
                ' A throwaway grid takes the query result, and FillTaggedBox copies its first row
                ' into the tagged boxes inside _frm.
                Dim Grd1 As New DataGridView, UniqueSQL1 As String = UniqueSQL
                CLVar.GenTool.CommandText = UniqueSQL1
                CLVar.GenTool.FillGrid(Grd1, Nothing, True)
                CLVar.GenTool.FillTaggedBox(_frm, Grd1, 0, False)
                ' A blank box or a query with no rows counts as a new record: dbHandleState
                ' becomes True and the button shows ControlCaption. A match sets it False and
                ' shows UpdateCaption. The CType throws if Control2Change is not a NorvinixButton,
                ' and nothing here catches it.
                If Trim(Me.Text) = "" OrElse Not CLVar.GenTool.HasRows(UniqueSQL1) Then
                    CLVar.dbHandleState = True
                    If _Control2Change IsNot Nothing Then
                        'This will enable save button to come in
                        With CType(_Control2Change, NorvinixButton)
                            _Control2Change.Text = .ControlCaption
                        End With

                    End If
                Else
                    CLVar.dbHandleState = False
                    If _Control2Change IsNot Nothing Then
                        With CType(_Control2Change, NorvinixButton)
                            _Control2Change.Text = .UpdateCaption
                        End With
                    End If
                End If
            End If
        End If
        ' Runs after any search. The property setters keep search and save from both being on.
        If keyAscii = 13 And _SaveOnPressEnter Then
            GoSave()
        End If
        ' A key is rejected by marking it handled when InStr finds it nowhere in the allowed set
        ' (InStr returns 0) and it is not Backspace. Under MobileNumbers, for example, + passes
        ' and - is rejected.
        If _CharacterFilter = AllowedXter.NumbersOnly Then
            templateXter = "1234567890"
            If InStr(templateXter, e.KeyChar.ToString) = 0 And keyAscii <> 8 Then
                e.Handled = True
            End If
        End If
        If _CharacterFilter = AllowedXter.SpecialNumbers Then
            templateXter = "1234567890+.-,"
            If InStr(templateXter, e.KeyChar.ToString) = 0 And keyAscii <> 8 Then
                e.Handled = True
            End If
        End If
        If _CharacterFilter = AllowedXter.MobileNumbers Then
            templateXter = "1234567890+,"
            If InStr(templateXter, e.KeyChar.ToString) = 0 And keyAscii <> 8 Then
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Handles both KeyDown and KeyUp, keeping the caption and the typed value apart. Text equal to
    ''' the caption is cleared. A caption left attached at either end by typing is cut off. An empty
    ''' box gets the caption back. Anything else gets the real-value font, plus the mask for
    ''' passwords.
    ''' </summary>
    Private Sub NorvinixTextBox_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyUp, Me.KeyDown
        If _SpecialSecurityEntry = TextSpecialXterType.TextUsername Then
            If Me.Text = _UsernameCaption Then
                Me.Font = _FontOnNone
                Me.Text = ""
            Else
                ' This branch handles text typed in front of the caption. With the 14-character
                ' caption Enter Username, the text jEnter Username matches on the right, and Left
                ' keeps its first character, j.
                If Microsoft.VisualBasic.Strings.Right(Me.Text, _UsernameCaption.Length) = _UsernameCaption Then
                    Dim mystr As String = Microsoft.VisualBasic.Strings.Left(Me.Text, Me.Text.Length - _UsernameCaption.Length)
                    Me.Text = ""
                    Me.Text = mystr
                    Me.Font = _FontOnUsername
                    ' Assigning Text moves the caret to the start, so it is put back at the end so
                    ' the user can keep typing.
                    Me.SelectionStart = mystr.Length
                    e.Handled = False
                ElseIf Microsoft.VisualBasic.Strings.Left(Me.Text, _UsernameCaption.Length) = _UsernameCaption Then
                    ' This branch handles text typed after the caption. Enter Usernamej matches on
                    ' the left, and Mid from position 15 returns j. Mid accepts a length that runs
                    ' past the end.
                    Dim mystr As String = Mid(Me.Text, _UsernameCaption.Length + 1, Me.Text.Length)
                    Me.Text = ""
                    Me.Text = mystr
                    Me.Font = _FontOnUsername
                    Me.SelectionStart = mystr.Length
                ElseIf Me.Text = "" Then
                    Me.Text = _UsernameCaption
                    Me.Font = _FontOnNone
                    Me.SelectionLength = 0
                Else
                    Me.Font = _FontOnUsername
                End If
            End If
        ElseIf _SpecialSecurityEntry = TextSpecialXterType.TextPassword Then
            ' The password caption itself is cleared and left unmasked, so the first real
            ' character can be typed.
            If Me.Text = _PasswordCaption Then
                Me.Text = ""
                Me.Font = _FontOnNone
                Me.PasswordChar = Nothing
            Else
                ' Same trimming as for the username, except the remaining characters are masked
                ' with PasswordXterText and shown in FontOnPassword.
                If Microsoft.VisualBasic.Strings.Right(Me.Text, _PasswordCaption.Length) = _PasswordCaption Then
                    Dim mystr As String = Microsoft.VisualBasic.Strings.Left(Me.Text, Me.Text.Length - _PasswordCaption.Length)
                    Me.Text = ""
                    Me.Text = mystr
                    Me.SelectionStart = mystr.Length
                    Me.Font = _FontOnPassword
                    Me.PasswordChar = PasswordXterText
                ElseIf Microsoft.VisualBasic.Strings.Left(Me.Text, _PasswordCaption.Length) = _PasswordCaption Then
                    Dim mystr As String = Mid(Me.Text, _PasswordCaption.Length + 1, Me.Text.Length)
                    Me.Text = ""
                    Me.Text = mystr
                    Me.SelectionStart = mystr.Length
                    Me.Font = _FontOnPassword
                    Me.PasswordChar = PasswordXterText
                    e.Handled = False
                ElseIf Me.Text = "" Then
                    Me.Text = _PasswordCaption
                    Me.Font = _FontOnNone
                    Me.SelectionLength = 0
                    Me.PasswordChar = Nothing
                Else
                    Me.PasswordChar = PasswordXterText
                    Me.Font = _FontOnPassword
                End If
            End If
        Else

        End If


    End Sub
    ''' <summary>
    ''' Mirrors GotFocus, including replacing Transparent with White and storing the replacement.
    ''' </summary>
    Private Sub NorvinixTextBox_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Me.LostFocus
        Try
            If _BackColorLostFocus = Color.Transparent Then _BackColorLostFocus = Color.White
            Me.BackColor = _BackColorLostFocus
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The hover message is shown only when both a target control and non-empty text are set.
    ''' </summary>
    Private Sub NorvinixTextBox_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles Me.MouseHover
        If _HoverControl IsNot Nothing AndAlso _HoverMessage <> "" Then
            _HoverControl.Text = _HoverMessage
        End If
    End Sub
    Private Sub NorvinixTextBox_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles Me.MouseLeave
        ' Restores the text captured when HoverControl was set, unless HoverMessageLeave was
        ' emptied.
        If _HoverControl IsNot Nothing AndAlso _HoverMessageLeave <> "" Then
            _HoverControl.Text = _HoverMessageLeave
        End If
    End Sub
    Private Sub NorvinixTextBox_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseMove
        ' Rewrites the caption on every mouse move over the box while AllowCaption is on.
        If _AllowCaption = True And _ControlObjectDisplayCaption IsNot Nothing Then

            _ControlObjectDisplayCaption.Text = _CaptionMsg
        End If

    End Sub
    ''' <summary>
    ''' Takes one of two paths. With SearchAutoCompleteAllow on, it refilters GrdView and jumps to
    ''' Done, skipping the rest. Otherwise it updates the words display, rebuilds SyntaxSQL and
    ''' refills initializer values. Exceptions on either path are swallowed.
    ''' </summary>
    Private Sub NorvinixTextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.TextChanged
        Try
            If _AllowSearchAutoComplete = True Then
                ' The live search needs a template, a grid and a placeholder. If any is missing,
                ' the handler exits without running the later steps.
                If _SearchAutoComplete.Trim = "" Or _GrdView Is Nothing Or _AutoSeachSeperator.Trim = "" Then Exit Sub
                Dim bodySQL As String = CLVar.GenTool.GetObjectProp(_GrdView, "CommandText", NorvinixFunctions.FindTypeOption.TextOption)
                If bodySQL.Trim = "" Then Exit Sub
                Dim SQL As String = ""
                ' A lowercase substring test decides whether to join with AND or start a WHERE
                ' clause. Any occurrence of where in the base text counts.
                If bodySQL.ToLower.Contains("where") Then
                    SQL = SQL & " And " & _SearchAutoComplete.Replace(_AutoSeachSeperator, Me.Text.Replace("'", "''"))
                Else
                    SQL = SQL & "  where " & _SearchAutoComplete.Replace(_AutoSeachSeperator, Me.Text.Replace("'", "''"))
                End If
                Dim groupByCart As String = ""
                Dim sqlChipEnd As String = bodySQL
                ' The condition must come before any GROUP BY, so the query is split there. Base
                ' SELECT a, SUM(b) FROM t GROUP BY a, template a like '///???\\\%' and text x give
                ' SELECT a, SUM(b) FROM t where a like 'x%' GROUP BY a (extra spaces aside).
                Dim groupByMatch As Match = Regex.Match(sqlChipEnd, "GROUP\s+BY", RegexOptions.IgnoreCase)
                If groupByMatch.Success Then
                    groupByCart = sqlChipEnd.Substring(groupByMatch.Index)
                    sqlChipEnd = sqlChipEnd.Substring(0, groupByMatch.Index)
                End If
                ' The query is set on the shared GenTool before FillGrid refills the grid.
                CLVar.GenTool.CommandText = sqlChipEnd & " " & SQL & " " & groupByCart
                CLVar.GenTool.FillGrid(_GrdView, Nothing, True)
                GoTo Done
            End If

            ' Conversion needs a filtered numeric entry type, non-empty text and an assigned
            ' display control. Any missing condition gives 0 and skips it.
            Dim AllowConversion As Integer = If((Me.EntryCharacterType = AllowedXter.AllCharacters) Or (Me.Text = "") Or _ConvertToWord Is Nothing, 0, 1)
            Select Case AllowConversion
                Case 1

                    Dim NorvinixNumeHandler As New Number2Word
                    With NorvinixNumeHandler
                        .Currency = _Currency
                        .dotSide = _dotSide
                        ' Commas are removed first, so 1,250.50 reaches ConvertNow as 1250.50.
                        _ConvertToWord.Text = .ConvertNow(Me.Text.Replace(",", ""))
                    End With
                    NorvinixNumeHandler = Nothing
            End Select
            Dim UniqueSalesSQL As String = ""

            If _BaseSQL4UniqueTabbed = True Then UniqueSalesSQL = _BaseSQL4UniqueRestricted Else UniqueSalesSQL = _BaseSQL4Unique
            If _ValueIsUnique = True And UniqueSalesSQL.Trim <> "" Then
                ' The column comes from BaseField, or else from Tag. When it is blank, SyntaxSQL
                ' is emptied and the handler exits, which also skips the initializer refill.
                Dim BaseF As String = If(_BaseField = "", Convert.ToString(Me.Tag), _BaseField)
                If BaseF.Trim = "" Then _SyntaxSQL = "" : Exit Sub
                Dim check As String = UniqueSalesSQL.ToUpper
                ' The uppercased copy is searched for WHERE with spaces on both sides to choose
                ' WHERE or AND. Base SELECT * FROM Staff, field StaffName, blank AccessibleName
                ' and text O'Neil give SELECT * FROM Staff WHERE StaffName='O''Neil'.
                If InStr(check, " WHERE ") = 0 Then
                    ' Here only an AccessibleName whose Val is exactly 1 is treated as numeric.
                    ' The Enter search treats any non-zero value that way.
                    If Val(Me.AccessibleName) = 1 Then
                        _SyntaxSQL = UniqueSalesSQL & " WHERE " & BaseF & "=" & Val(Me.Text)
                    Else
                        _SyntaxSQL = UniqueSalesSQL & " WHERE " & BaseF & "='" & Me.Text.Replace("'", "''") & "'"
                    End If
                Else
                    If Val(Me.AccessibleName) = 1 Then
                        _SyntaxSQL = UniqueSalesSQL & " AND " & BaseF & "=" & Val(Me.Text)
                    Else
                        _SyntaxSQL = UniqueSalesSQL & " AND " & BaseF & "='" & Me.Text.Replace("'", "''") & "'"
                    End If
                End If

            End If
            ' Assigning Text raises TextChanged again. On that pass the text is no longer blank,
            ' so the refill stops.
            If _TextBoxBaseDataInitializer = TextBoxInializerType.TextBoxUserID Then

                If Me.Text.Trim = "" Then
                    Me.Text = CLVar.UserID.ToString
                End If


            ElseIf _TextBoxBaseDataInitializer = TextBoxInializerType.TextBoxStaffName Then
                If Me.Text.Trim = "" Then
                    Me.Text = CLVar.StaffNameFull
                End If
            End If
            ' Leaving here keeps the normal path and the live-search jump both ending without
            ' further work. Done exists only as the GoTo target.
            Exit Sub
Done:
        Catch ex As Exception
        End Try

    End Sub

End Class
