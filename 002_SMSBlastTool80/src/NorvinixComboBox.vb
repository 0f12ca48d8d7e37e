' A combo box that fills itself from SQL or a number range and can keep hidden parallel lists,
' MoreComboBox and More3ComboBox, whose items line up by index with its own. Choosing an item
' copies the matching parallel values into the associated controls, and typing in an associated
' control selects the matching item here. The copied value then becomes a WHERE filter that
' refills a grid or dependent list controls. The same selection builds a uniqueness query exposed
' as SyntaxSQL. Key presses add Enter-as-Tab, Enter search, save-on-Enter, character filtering and
' casing. Every call to CLVar.GenTool is preceded by setting its shared CommandText, so that order
' must be kept.
Imports System.ComponentModel

Public Class NorvinixComboBox
    ''' <summary>
    ''' Read only by the KeyPress handler: SpecialNumbers accepts digits and the characters . , + -,
    ''' NumbersOnly accepts digits alone, and any other key character is swallowed by setting
    ''' Handled; AllCharacters does no filtering.
    ''' </summary>
    Public Enum AllowedXter
        AllCharacters
        NumbersOnly
        SpecialNumbers
    End Enum
    ''' <summary>
    ''' Applied one key at a time in KeyPress by replacing KeyChar; Normal leaves the character as
    ''' typed, and text assigned from code is not recased.
    ''' </summary>
    Public Enum CasingCharacter
        Normal
        LowerCase
        UpperCase
    End Enum

    ''' <summary>
    ''' Base SELECT for the uniqueness query when BaseSQL4UniqueTabbed is False;
    ''' BaseSQL4UniqueRestricted replaces it when that flag is True.
    ''' </summary>
    Private _BaseSQL4Unique As String = ""
    Private _CharacterFilter As AllowedXter
    Private _CharacterCasing As CasingCharacter
    Private _RefreshAfterSave As Boolean
    Private _RefreshAfterUpdate As Boolean

    ''' <summary>
    ''' Container handed to FillTaggedBox during Enter search; it starts as a new, empty Control, so
    ''' the Not Nothing check in KeyPress passes unless it is explicitly set to Nothing.
    ''' </summary>
    Private _frm As Control = New Control
    Private _SQLTag As String = ""
    Private HasProcessed As Boolean

    ''' <summary>
    ''' Selects the fill strategy in Refresh_SQL and whether selection copies parallel values:
    ''' Number builds an integer range, Single fills only this list, Database fills this list plus
    ''' MoreComboBox, DataBase3 fills all three, and Ordinary gets no fill from Refresh_SQL.
    ''' </summary>
    Public Enum ComboBox_Type
        Ordinary_ComboBox
        Database_ComboBox
        Number_ComboBox
        DataBase3ComboBox
        Single_ComboBox
    End Enum

    Private comboType As ComboBox_Type = ComboBox_Type.Ordinary_ComboBox
    Private vBackColorFocused As Color = Color.Yellow
    Private vBackColorLostFocused As Color = Color.White
    Private vSelectOnlyColor As Color = Color.Gainsboro
    Private _CommandText As String
    ''' <summary>
    ''' With Min_Number and Number_Step these bound the Number list, which runs from the minimum to
    ''' the maximum inclusive, so 1, 10 and step 3 give 1, 4, 7, 10.
    ''' </summary>
    Private vMax_Number As Integer = System.Int32.MaxValue
    Private vMin_number As Integer = 0
    Private vNumber_Step As Integer = 1
    Private vSelectOnly As Boolean
    ''' <summary>
    ''' Declared WithEvents so the TextChanged handler follows whichever control is assigned; the
    ''' default is a new Control that sits on no form.
    ''' </summary>
    Private WithEvents vAssociateControl As Control = New Control
    Private _ThirdAssociateControl As Control = New Control
    Private vAssociatefield As String
    ''' <summary>
    ''' Holds values only: item i belongs to Me.Items(i), and the selection and TextChanged handlers
    ''' rely on that shared index.
    ''' </summary>
    Friend MoreComboBox As ComboBox = New ComboBox
    ''' <summary>
    ''' Third-column parallel list used only by the DataBase3 mode; it is indexed by this control's
    ''' SelectedIndex just like MoreComboBox.
    ''' </summary>
    Friend More3ComboBox As ComboBox = New ComboBox
    ''' <summary>
    ''' The True default alone hides nothing; visibility changes only when the HideAsscoiatedControl
    ''' setter runs.
    ''' </summary>
    Private vHideAsscoiatedControl As Boolean = True

    Private _Authenticate As Boolean = False
    Private _AuthenticateMsg As String = "Required data have not being entered"
    Private _ValueIsUnique As Boolean = False
    Private _ValueErrorMsg As String = ""
    Private _BaseField As String = ""
    Private _SyntaxSQL As String = ""

    Private _SaveOnPressEnter As Boolean = False
    ''' <summary>
    ''' Button whose caption and GoSave method are driven from this box; KeyPress casts it to the
    ''' button type and GoSave reaches it by name.
    ''' </summary>
    Private _Control2Change As Control

    Private _Control2ChangeCaption As String = "&Update Record"

    Private _EnableEnterSearch As Boolean = False
    Private _AllowCaption As Boolean = False
    Private _ControlObjectDisplayCaption As Control = Nothing
    Private _CaptionMsg As String = ""
    Private _NoClearStatus As Boolean = False
    Private _ShowGridFillStatus As Boolean = False
    Private _PopulateGridOnClick As Boolean = False
    Private _GrdView As DataGridView = Nothing
    Private _PopulateControl As Control
    Private _xPopulateControl As Control
    Private _UseFirstAssociatedControl As Boolean
    Private _ToolTipText As String = ""
    ''' <summary>
    ''' Owned by this control and released in the Disposed handler; the constructor and the ToolTip
    ''' properties push text and balloon style into it.
    ''' </summary>
    Private ToolTip As ToolTip = New ToolTip
    Private _ToolTipBallon As Boolean = True
    Private _ClearItemList As Boolean = False
    Private _UseEnterKey4Tab As Boolean
    Private _HoverMessage As String = ""
    Private _HoverMessageLeave As String = ""
    Private _HoverControl As Control = Nothing
    Private _BaseSQL4UniqueRestricted As String = ""
    Private _BaseSQL4UniqueTabbed As Boolean = False
    ''' <summary>
    ''' FirstClick and SQL cache the grid's base query on the first populate so later filters are
    ''' appended to the original text rather than to an already filtered one.
    ''' </summary>
    Private FirstClick As Boolean = False
    Private SQL As String = ""
    ''' <summary>
    ''' FirstClick1 and SQLB do the same for PopulateControl, but FirstClick1 is set only after a
    ''' non-blank query was read.
    ''' </summary>
    Private FirstClick1 As Boolean = False
    Private SQLB As String = ""
    ''' <summary>
    ''' Applies the Tahoma 9 font and pushes the default empty tooltip text and balloon style into
    ''' the owned ToolTip.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.Font = New Font("Tahoma", 9)
        Me.ToolTip.SetToolTip(Me, _ToolTipText)
        Me.ToolTip.IsBalloon = _ToolTipBallon
    End Sub
    Private Sub NorvinixComboBox_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Me.ToolTip.Dispose()
    End Sub
    ''' <summary>
    ''' Setting the control also captures its current text as the leave message, so MouseLeave
    ''' restores it; assigning HoverMessageLeave afterwards overrides that captured text, while
    ''' assigning HoverControl later overwrites it.
    ''' </summary>
    <Description("Specify Hover Control in which hover message will be displayed on"), Category("Norvinix"), DefaultValue(0)> _
    Public Property HoverControl() As Control
        Get
            Return _HoverControl
        End Get
        Set(ByVal Value As Control)
            _HoverControl = Value
            If Not _HoverControl Is Nothing Then
                _HoverMessageLeave = Value.Text
            End If
        End Set
    End Property
    <Description("Specify Hover Message"), Category("Norvinix"), DefaultValue(0)> _
   Property HoverMessageLeave() As String
        Get
            Return _HoverMessageLeave
        End Get
        Set(ByVal Value As String)
            _HoverMessageLeave = Value
        End Set
    End Property
    <Description("Specify Hover Message"), Category("Norvinix"), DefaultValue(0)> _
    Property HoverMessage() As String
        Get
            Return _HoverMessage
        End Get
        Set(ByVal Value As String)
            _HoverMessage = Value
        End Set
    End Property
    ''' <summary>
    ''' When True, Enter sends a Tab and KeyPress returns at once, so Enter search, save-on-Enter,
    ''' SelectOnly and filtering never see that key.
    ''' </summary>
    <Description("Use Enter key in lieu of Tab"), Category("Norvinix"), DefaultValue(0)> _
    Property UseEnterKey4Tab() As Boolean
        Get
            Return _UseEnterKey4Tab
        End Get
        Set(ByVal Value As Boolean)
            _UseEnterKey4Tab = Value
        End Set
    End Property
    <Description("Mark control's item list to be cleared"), Category("Norvinix"), DefaultValue(0)> _
   Property ClearItemList() As Boolean
        Get
            Return _ClearItemList
        End Get
        Set(ByVal Value As Boolean)
            _ClearItemList = Value
        End Set
    End Property
    ''' <summary>
    ''' The setter pushes the style into the ToolTip immediately rather than waiting for the next
    ''' text change.
    ''' </summary>
    <Description("Tool Tip Value"), Category("Norvinix"), DefaultValue(0)> _
    Property ToolTipBallon() As Boolean
        Get
            Return _ToolTipBallon
        End Get
        Set(ByVal Value As Boolean)
            _ToolTipBallon = Value
            Me.ToolTip.IsBalloon = Value
        End Set
    End Property
    ''' <summary>
    ''' The setter re-registers the text with the ToolTip at once, so a change takes effect while
    ''' the form is running.
    ''' </summary>
    <Description("Tool Tip Text"), Category("Norvinix"), DefaultValue(0)> _
   Property ToolTipValue() As String
        Get
            Return _ToolTipText
        End Get
        Set(ByVal Value As String)
            _ToolTipText = Value
            Me.ToolTip.SetToolTip(Me, Value)
        End Set
    End Property
    <Description("Determines whether refresh the control after save is made"), Category("Norvinix"), DefaultValue(0)> _
    Property RefreshAfterSave() As Boolean
        Get
            Return _RefreshAfterSave
        End Get
        Set(ByVal Value As Boolean)
            _RefreshAfterSave = Value
        End Set
    End Property
    <Description("Determines whether refresh the control after update is made"), Category("Norvinix"), DefaultValue(0)> _
    Property RefreshAfterUpdate() As Boolean
        Get
            Return _RefreshAfterUpdate
        End Get
        Set(ByVal Value As Boolean)
            _RefreshAfterUpdate = Value
        End Set
    End Property
    ''' <summary>
    ''' When True, GoPopulate builds the dependent-list filter from ThirdAssociatedControl instead
    ''' of AssociateControl; the grid filter always uses AssociateControl.
    ''' </summary>
    <Description("Determines whether first associated control would be used to determine popoulate where clause"), Category("Norvinix"), DefaultValue(0)> _
   Property UseFirstAssociatedControl() As Boolean
        Get
            Return _UseFirstAssociatedControl
        End Get
        Set(ByVal Value As Boolean)
            _UseFirstAssociatedControl = Value
        End Set
    End Property

    <Description("Determines control to assign the next control"), Category("Norvinix"), DefaultValue(0)> _
    Property ThirdAssociatedControl() As Control
        Get
            Return _ThirdAssociateControl
        End Get
        Set(ByVal Value As Control)
            _ThirdAssociateControl = Value
        End Set
    End Property

    ''' <summary>
    ''' Second dependent list; it must expose CommandText and Refresh_SQL, which GoPopulate reaches
    ''' by name, and it receives the same filter built for PopulateControl.
    ''' </summary>
    <Description("Determine second ListBox or combox to be populated"), Category("Norvinix"), DefaultValue(0)> _
    Property PopulateControlx() As Control
        Get
            Return _xPopulateControl
        End Get
        Set(ByVal Value As Control)
            _xPopulateControl = Value
        End Set
    End Property

    ''' <summary>
    ''' Dependent list refilled on selection; it must have a CommandText property and a Refresh_SQL
    ''' method, both used through GenTool by name.
    ''' </summary>
    <Description("Determine ListBox or combox to be populated"), Category("Norvinix"), DefaultValue(0)> _
  Property PopulateControl() As Control
        Get
            Return _PopulateControl
        End Get
        Set(ByVal Value As Control)
            _PopulateControl = Value
        End Set
    End Property
    ''' <summary>
    ''' Grid refilled on selection; GoPopulate reads its CommandText and, if present,
    ''' AutoNumberFirstRows by name.
    ''' </summary>
    <Description("Determine DataGridView to be populated"), Category("Norvinix"), DefaultValue(0)> _
    Property GrdView() As DataGridView
        Get
            Return _GrdView
        End Get
        Set(ByVal Value As DataGridView)
            _GrdView = Value
        End Set
    End Property
    ''' <summary>
    ''' Gates both halves of GoPopulate, the grid refill and the dependent-list refill; with False
    ''' neither runs.
    ''' </summary>
    <Description("Determine whether to populate the control each time it is selected"), Category("Norvinix"), DefaultValue(0)> _
   Property PopulateGridOnClick() As Boolean
        Get
            Return _PopulateGridOnClick
        End Get
        Set(ByVal Value As Boolean)
            _PopulateGridOnClick = Value
        End Set
    End Property

    <Description("Determine whether the control can be cleared during form clear"), Category("Norvinix"), DefaultValue(0)> _
    Property NoClearStatus() As Boolean
        Get
            Return _NoClearStatus
        End Get
        Set(ByVal Value As Boolean)
            _NoClearStatus = Value
        End Set
    End Property

    <Description("Base control that houses controls which are required to get SQL attention") _
    , Category("Norvinix"), DefaultValue(0)> Property frm() As Control
        Get
            Return _frm
        End Get
        Set(ByVal Value As Control)
            _frm = Value
        End Set
    End Property
    <Description("Allows caption to be displayed on the Object it is bound to"), Category("Norvinix"), DefaultValue(0)> _
   Property AllowCaption() As Boolean
        Get
            Return _AllowCaption
        End Get
        Set(ByVal Value As Boolean)
            _AllowCaption = Value
        End Set
    End Property
    ''' <summary>
    ''' Target whose Text MouseMove overwrites with CaptionMsg whenever AllowCaption is True.
    ''' </summary>
    <Description("Allows you to choose the object where you want the caption to be displayed"), Category("Norvinix"), DefaultValue(0)> _
    Property ControlObjectDisplayCaption() As Control
        Get
            Return _ControlObjectDisplayCaption
        End Get
        Set(ByVal Value As Control)
            _ControlObjectDisplayCaption = Value
        End Set
    End Property
    <Description("Stores data you would like to see only at form's title bar whenever mouse moves over it"), Category("Norvinix"), DefaultValue(0)> _
     Property CaptionMsg() As String
        Get
            Return _CaptionMsg
        End Get
        Set(ByVal Value As String)
            _CaptionMsg = Value
        End Set
    End Property
    <Description("Extra Tag"), Category("Norvinix"), DefaultValue(0)> _
    Property SQLTag() As String
        Get
            Return _SQLTag
        End Get
        Set(ByVal Value As String)
            _SQLTag = Value
        End Set
    End Property
    ''' <summary>
    ''' Rebuilt on each selection with a non-negative index; it is cleared only when the column name
    ''' is blank, and when ValueIsUnique is False or the base query is blank it keeps its previous
    ''' value.
    ''' </summary>
    <Description("Complete SQL for data authentication"), Category("Norvinix"), DefaultValue(0)> _
 ReadOnly Property SyntaxSQL() As String
        Get
            Return _SyntaxSQL
        End Get
    End Property
    ''' <summary>
    ''' Column name for the uniqueness query; when empty the control's Tag is used instead.
    ''' </summary>
    <Description("Optional field used if field for data authentication is different from default one"), Category("Norvinix"), DefaultValue(0)> _
  Property BaseField() As String
        Get
            Return _BaseField
        End Get
        Set(ByVal Value As String)
            _BaseField = Value
        End Set
    End Property

    <Description("Base SQL for data authentication especially for primary key validation"), Category("Norvinix"), DefaultValue(0)> _
  Property BaseSQL4Unique() As String
        Get
            Return _BaseSQL4Unique
        End Get
        Set(ByVal Value As String)
            _BaseSQL4Unique = Value
        End Set
    End Property
    <Description("Base SQL for data authentication especially for primary key validation. This is often used when tab is used."), Category("Norvinix"), DefaultValue(0)> _
 Property BaseSQL4UniqueRestricted() As String
        Get
            Return _BaseSQL4UniqueRestricted
        End Get
        Set(ByVal Value As String)
            _BaseSQL4UniqueRestricted = Value
        End Set
    End Property
    <Description("This determines whether to use SQL base for tabbed or not. True for tabbed"), Category("Norvinix"), DefaultValue(0)> _
    Property BaseSQL4UniqueTabbed() As Boolean
        Get
            Return _BaseSQL4UniqueTabbed
        End Get
        Set(ByVal Value As Boolean)
            _BaseSQL4UniqueTabbed = Value
        End Set
    End Property
    <Description("Determine whether input to this field must be unique in the database"), Category("Norvinix"), DefaultValue(0)> _
  Property ValueErrorMsg() As String
        Get
            Return _ValueErrorMsg
        End Get
        Set(ByVal Value As String)
            _ValueErrorMsg = Value
        End Set
    End Property
    ''' <summary>
    ''' Must be True, with a non-blank base query, for SelectedIndexChanged to build SyntaxSQL.
    ''' </summary>
    <Description("Determine whether input to this field must be unique in the database"), Category("Norvinix"), DefaultValue(0)> _
    Property ValueIsUnique() As Boolean
        Get
            Return _ValueIsUnique
        End Get
        Set(ByVal Value As Boolean)
            _ValueIsUnique = Value
        End Set
    End Property
    <Description("Determine whether the box is required during database validation"), Category("Norvinix"), DefaultValue(0)> _
  Property Authenticate() As Boolean
        Get
            Return _Authenticate
        End Get
        Set(ByVal Value As Boolean)
            _Authenticate = Value
        End Set
    End Property
    <Description("Show the Message that User would see if not entered was entered as this box is marked authenticated"), Category("Norvinix"), DefaultValue(0)> _
 Property AuthenticateMsg() As String
        Get
            Return _AuthenticateMsg
        End Get
        Set(ByVal Value As String)
            _AuthenticateMsg = Value
        End Set
    End Property
    <Description("Color displayed when the control is focused"), Category("Norvinix"), DefaultValue(0)> _
   Property BackColorFocused() As Color
        Get
            Return vBackColorFocused
        End Get
        Set(ByVal Value As Color)
            vBackColorFocused = Value
        End Set
    End Property
    <Description("Color displayed when the control lost focus"), Category("Norvinix"), DefaultValue(0)> _
   Property BackColorLostFocused() As Color
        Get
            Return vBackColorLostFocused
        End Get
        Set(ByVal Value As Color)
            vBackColorLostFocused = Value
        End Set
    End Property

    <Description("Color displayed when only select is enabled on this control"), Category("Norvinix"), DefaultValue(0)> _
  Property SelectOnlyColor() As Color
        Get
            Return vSelectOnlyColor
        End Get
        Set(ByVal Value As Color)
            vSelectOnlyColor = Value
        End Set
    End Property
    ''' <summary>
    ''' When True, KeyPress swallows every key after the Enter handling, so Enter still searches or
    ''' saves; GotFocus also switches to SelectOnlyColor.
    ''' </summary>
    <Description("This enable only selection to made on this control"), Category("Norvinix"), DefaultValue(0)> _
  Property SelectOnly() As Boolean
        Get
            Return vSelectOnly
        End Get
        Set(ByVal Value As Boolean)
            vSelectOnly = Value

        End Set
    End Property
    ''' <summary>
    ''' Query used by Refresh_SQL in the Single, Database and DataBase3 modes and by the
    ''' parameterless FillCombo; FillComboDistinct overwrites it.
    ''' </summary>
    <Description("SQL statement that will be displayed inside the Control"), Category("Norvinix"), DefaultValue(0)> _
   Property CommandText() As String
        Get
            Return _CommandText
        End Get
        Set(ByVal Value As String)
            _CommandText = Value
        End Set
    End Property


    <Description("Combo box type"), Category("Norvinix"), DefaultValue(0)> _
  Property ComboBoxType() As ComboBox_Type
        Get
            Return comboType
        End Get
        Set(ByVal Value As ComboBox_Type)
            comboType = Value
        End Set
    End Property
    <Description("End range of number generation"), Category("Norvinix"), DefaultValue(0)> _
    Property Max_Number() As Integer
        Get
            Return vMax_Number
        End Get
        Set(ByVal Value As Integer)
            vMax_Number = Value
        End Set
    End Property

    <Description("Start of number generation"), Category("Norvinix"), DefaultValue(0)> _
  Property Min_Number() As Integer
        Get
            Return vMin_number
        End Get
        Set(ByVal Value As Integer)
            vMin_number = Value
        End Set
    End Property

    <Description("Number Generation Step"), Category("Norvinix"), DefaultValue(0)> _
 Property Number_Step() As Integer
        Get
            Return vNumber_Step
        End Get
        Set(ByVal Value As Integer)
            vNumber_Step = Value
        End Set
    End Property

    <Description("Where to display associated Unique value of a field"), Category("Norvinix"), DefaultValue(0)> _
   ReadOnly Property AssociateField() As String
        Get
            Return vAssociatefield
        End Get
    End Property
    ''' <summary>
    ''' Its Tag is the filter column, AccessibleName 0 or non-zero selects quoted or numeric values,
    ''' AccessibleDescription is an optional table qualifier, and AllowFormating and FormatString
    ''' are read by name when values are copied in.
    ''' </summary>
    <Description("Control to display the result of the select ID value"), Category("Norvinix"), DefaultValue(0)> _
   Property AssociateControl() As Control
        Get
            Return vAssociateControl
        End Get
        Set(ByVal Value As Control)
            vAssociateControl = Value
        End Set
    End Property

    <Description("Filter type of character entered into the textbox"), Category("Norvinix"), DefaultValue(0)> _
 Property EntryCharacterType() As AllowedXter
        Get
            Return _CharacterFilter
        End Get
        Set(ByVal Value As AllowedXter)
            _CharacterFilter = Value
        End Set
    End Property
    <Description("Determines casing of the characters in the control"), Category("Norvinix"), DefaultValue(0)> _
   Property CharacterCasing() As CasingCharacter
        Get
            Return _CharacterCasing
        End Get
        Set(ByVal Value As CasingCharacter)
            _CharacterCasing = Value
        End Set
    End Property

    ''' <summary>
    ''' Visibility is applied only to the controls assigned at the moment this setter runs, so
    ''' assigning an associated control afterwards leaves it at its own visibility.
    ''' </summary>
    <Description("Hide associated control"), Category("Norvinix"), DefaultValue(0)> _
  Property HideAsscoiatedControl() As Boolean
        Get
            Return vHideAsscoiatedControl
        End Get
        Set(ByVal Value As Boolean)
            If Not vAssociateControl Is Nothing Then
                vAssociateControl.Visible = Not Value
            End If
            If Not _ThirdAssociateControl Is Nothing Then
                _ThirdAssociateControl.Visible = Not Value
            End If
            vHideAsscoiatedControl = Value
        End Set
    End Property
    ''' <summary>
    ''' Turning this on clears EnableEnterSearch, but setting EnableEnterSearch True afterwards
    ''' restores it, so the order in which these two are assigned decides whether Enter both
    ''' searches and saves.
    ''' </summary>
    <Description("Mark Control hanlde to enable Save "), Category("Norvinix"), DefaultValue(0)> _
  Property SaveOnPressEnter() As Boolean
        Get
            Return _SaveOnPressEnter
        End Get
        Set(ByVal Value As Boolean)
            _SaveOnPressEnter = Value
            If Value Then
                _EnableEnterSearch = False
            End If
        End Set
    End Property
    <Description("Determines whether the control can use enter key to make search"), Category("Norvinix"), DefaultValue(0)> _
 Property EnableEnterSearch() As Boolean
        Get
            Return _EnableEnterSearch
        End Get
        Set(ByVal Value As Boolean)
            _EnableEnterSearch = Value
        End Set
    End Property
    ''' <summary>
    ''' Reverse lookup: it finds the first index whose trimmed MoreComboBox item equals the trimmed
    ''' associated text and shows the display item at that index, so items {"7","9"} beside
    ''' {"Ann","Bob"} turn " 9" into "Bob". Blank text returns early.
    ''' </summary>
    Private Sub vAssociateControl_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vAssociateControl.TextChanged
        If vAssociateControl.Text = "" Then
            Exit Sub
        End If
        Dim j As Integer
        If Not vAssociateControl Is Nothing And comboType = ComboBox_Type.Database_ComboBox Then
            CLVar.StopFromRefreshingControl = False
            For j = 0 To MoreComboBox.Items.Count - 1
                If Trim(vAssociateControl.Text) = Trim(MoreComboBox.Items.Item(j)) Then
                    If j <= Me.Items.Count Then Me.Text = Me.Items(j).ToString
                    Exit For
                End If
            Next
        End If
        Dim k As Integer
        ' The DataBase3 branch also matches the first associated control's text against
        ' MoreComboBox; the third control only decides whether this branch runs.
        If Not _ThirdAssociateControl Is Nothing And comboType = ComboBox_Type.DataBase3ComboBox Then
            CLVar.StopFromRefreshingControl = False
            For k = 0 To MoreComboBox.Items.Count - 1
                If Trim(vAssociateControl.Text) = Trim(MoreComboBox.Items.Item(k)) Then
                    If k <= Me.Items.Count Then Me.Text = Me.Items(k).ToString
                    Exit For
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Rewrites the caption on every mouse move over the control, and only when AllowCaption is
    ''' True and a target is set.
    ''' </summary>
    Private Sub NorvinixComboBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If _AllowCaption Then
            If Not _ControlObjectDisplayCaption Is Nothing Then
                _ControlObjectDisplayCaption.Text = _CaptionMsg
            End If
        End If
    End Sub
    ''' <summary>
    ''' A negative index, as when the selection is cleared, ends the handler before the associated
    ''' controls are cleared and before SyntaxSQL is rebuilt.
    ''' </summary>
    Private Sub NorvinixComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SelectedIndexChanged
        If SelectedIndex < 0 Then
            Exit Sub
        End If
        If Text <> "" Then
            If comboType = ComboBox_Type.Database_ComboBox Then
                If Not vAssociateControl Is Nothing Then
                    ' The parallel list must hold at least as many items as this list so that
                    ' SelectedIndex is a valid index into it.
                    If MoreComboBox.Items.Count >= Items.Count Then
                        Dim j As Boolean
                        ' AllowFormating is read by name; if the target lacks it the exception is
                        ' swallowed and j stays False, so the raw parallel value is copied.
                        Try
                            j = CLVar.GenTool.GetObjectProp(vAssociateControl, "AllowFormating", NorvinixFunctions.FindTypeOption.TextOption)
                        Catch ex As Exception
                        End Try
                        Dim xx As String = ""
                        If j Then
                            Dim fmt As String = (CLVar.GenTool.GetObjectProp(vAssociateControl, "FormatString", NorvinixFunctions.FindTypeOption.TextOption))
                            ' The parallel value is converted to Double and passed through the
                            ' target's format string, so FormatString "{0:N2}" and item "1500"
                            ' give 1,500.00 under a culture that uses those separators.
                            xx = String.Format(fmt, Convert.ToDouble(MoreComboBox.Items(SelectedIndex)))
                        Else
                            xx = MoreComboBox.Items(SelectedIndex)
                        End If
                        vAssociateControl.Text = xx
                    End If
                End If
                ' Runs after the associated control's text is set, because GoPopulate builds its
                ' filter from that text.
                GoPopulate()
            End If
        End If
        If Text <> "" Then
            ' The third control is filled first and the first associated control second, both from
            ' the same SelectedIndex, and GoPopulate runs only after both hold their new values.
            If comboType = ComboBox_Type.DataBase3ComboBox Then
                If Not _ThirdAssociateControl Is Nothing Then
                    If More3ComboBox.Items.Count >= Items.Count Then
                        Dim j As Boolean
                        Try
                            j = CLVar.GenTool.GetObjectProp(_ThirdAssociateControl, "AllowFormating", NorvinixFunctions.FindTypeOption.TextOption)
                        Catch ex As Exception
                        End Try
                        Dim xx As String = ""
                        If j Then
                            Dim fmt As String = (CLVar.GenTool.GetObjectProp(_ThirdAssociateControl, "FormatString", NorvinixFunctions.FindTypeOption.TextOption))
                            xx = String.Format(fmt, Convert.ToDouble(More3ComboBox.Items(SelectedIndex)))
                        Else
                            xx = More3ComboBox.Items(SelectedIndex)
                        End If
                        _ThirdAssociateControl.Text = xx
                    End If
                End If
                If Not vAssociateControl Is Nothing Then
                    If MoreComboBox.Items.Count >= Items.Count Then
                        Dim j As Boolean
                        Try
                            j = CLVar.GenTool.GetObjectProp(vAssociateControl, "AllowFormating", NorvinixFunctions.FindTypeOption.TextOption)
                        Catch ex As Exception
                        End Try
                        Dim xx As String = ""
                        If j Then
                            Dim fmt As String = (CLVar.GenTool.GetObjectProp(vAssociateControl, "FormatString", NorvinixFunctions.FindTypeOption.TextOption))
                            xx = String.Format(fmt, Convert.ToDouble(MoreComboBox.Items(SelectedIndex)))
                        Else
                            xx = MoreComboBox.Items(SelectedIndex)
                        End If
                        vAssociateControl.Text = xx
                    End If
                End If

                GoPopulate()
            End If
        End If
        ' Reached only with a valid index, so this clears the associated control when the chosen
        ' item itself has blank text.
        If Text = "" And Not vAssociateControl Is Nothing Then
            vAssociateControl.Text = ""
        End If
        ' This local shadows the SQL field, so building the uniqueness query never disturbs the
        ' grid query cached by GoPopulate.
        Dim SQL As String = ""
        If _BaseSQL4UniqueTabbed Then
            SQL = Me._BaseSQL4UniqueRestricted
        Else
            SQL = Me._BaseSQL4Unique
        End If
        If _ValueIsUnique And SQL.Trim <> "" Then
            ' Column name comes from BaseField, else from Tag; with neither set SyntaxSQL is
            ' emptied and the handler stops.
            Dim Sexp As String = IIf(_BaseField = "", Convert.ToString(Me.Tag), _BaseField)
            If Sexp.Trim = "" Then
                _SyntaxSQL = ""
                Exit Sub
            End If
            Dim j As String = SQL.ToUpper()
            ' The uppercased copy is searched only for " WHERE " with spaces on both sides; the
            ' original text is kept, so the clause is appended to SQL as written.
            If InStr(j, " WHERE ") = 0 Then
                ' AccessibleName "1" writes Val(Text) unquoted, so "12abc" becomes 12 and blank
                ' becomes 0; any other value quotes the text with apostrophes doubled. Base
                ' "SELECT * FROM Items", column Code and text "A1" yield SELECT * FROM Items WHERE
                ' Code='A1'.
                If Val(Me.AccessibleName) = 1 Then
                    _SyntaxSQL = SQL & " WHERE " & Sexp & "=" & Val(Me.Text)
                Else
                    _SyntaxSQL = SQL & " WHERE " & Sexp & "=" & "'" & Me.Text.Replace("'", "''") & "'"
                End If
            Else
                If Val(Me.AccessibleName) = 1 Then
                    _SyntaxSQL = SQL & " AND " & Sexp & "=" & Val(Me.Text)
                Else
                    _SyntaxSQL = SQL & " AND " & Sexp & "=" & "'" & Me.Text.Replace("'", "''") & "'"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Steps run in a fixed order: Enter-as-Tab, which returns, then Enter search, save-on-Enter,
    ''' SelectOnly, which returns, the character filter and casing last.
    ''' </summary>
    Private Sub NorvinixComboBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = ChrW(13) And _UseEnterKey4Tab Then
            SendKeys.Send("{TAB}")
            e.Handled = True
            Exit Sub
        End If
        ' Needs a non-blank CLVar.FillGrdSQL; " where " is appended regardless of any existing
        ' clause, with Tag as the column.
        If e.KeyChar = ChrW(13) And _EnableEnterSearch And CLVar.FillGrdSQL.Trim <> "" Then
            Dim xSQL As String = ""
            ' Here any AccessibleName other than 0 means numeric, while the uniqueness query needs
            ' exactly 1, so a value such as 2 is numeric here but quoted there. The quoted
            ' form uses the text as entered, with apostrophes doubled.
            If Val(Me.AccessibleName) = 0 Then
                xSQL = CLVar.FillGrdSQL & " where " & Me.Tag & "=" & "'" & Me.Text.Replace("'", "''") & "'"
            Else
                xSQL = CLVar.FillGrdSQL & " where " & Me.Tag & "=" & Val(Me.Text)
            End If
            If Not _frm Is Nothing Then
                ' Results are loaded into an off-screen grid created here and then passed, with
                ' _frm, to FillTaggedBox.
                Dim xgrd As DataGridView = New DataGridView
                ' FillGrid receives no query argument, so the shared CommandText must be set
                ' first.
                CLVar.GenTool.CommandText = xSQL
                Dim frm As PleaseWait = New PleaseWait
                CLVar.GenTool.FillGrid(xgrd, frm, True)
                CLVar.GenTool.FillTaggedBox(_frm, xgrd, 1, False)
                ' HasRows runs the same query again: blank text or no rows sets the button's
                ' ControlCaption, otherwise UpdateCaption is shown and dbHandleState is cleared.
                If Trim(Me.Text) = "" OrElse Not CLVar.GenTool.HasRows(xSQL) Then
                    If Not _Control2Change Is Nothing Then
                        ' The cast requires the target to be a NorvinixButton; any other control
                        ' type throws here.
                        Dim x As NorvinixButton = _Control2Change
                        _Control2Change.Text = x.ControlCaption
                    End If
                Else
                    CLVar.dbHandleState = False ' not to mark actual save cos entry already exist
                    If Not _Control2Change Is Nothing Then
                        Dim x As NorvinixButton = _Control2Change
                        _Control2Change.Text = x.UpdateCaption
                    End If
                End If
            End If
        End If
        ' Runs after any Enter search, so when both are enabled the search fills the fields before
        ' the target's GoSave is invoked.
        If _SaveOnPressEnter And e.KeyChar = ChrW(13) Then
            GoSave()
        End If
        If vSelectOnly = True Then
            e.Handled = True
            Exit Sub
        End If
        ' Handled is set but KeyChar is still recased below, which has no effect on a swallowed
        ' digit-only key.
        If _CharacterFilter = AllowedXter.SpecialNumbers Then
            Dim xNumber As String = "1234567890.,+-"
            If xNumber.IndexOf(e.KeyChar) < 0 Then
                e.Handled = True
            End If
        ElseIf _CharacterFilter = AllowedXter.NumbersOnly Then
            Dim xNumber As String = "1234567890"
            If xNumber.IndexOf(e.KeyChar) < 0 Then
                e.Handled = True
            End If
        End If
        ' ToUpper returns a string whose single character is assigned back to KeyChar, so 'a' is
        ' entered as 'A'.
        If _CharacterCasing = CasingCharacter.UpperCase Then
            Dim S As String = e.KeyChar
            e.KeyChar = S.ToUpper
        ElseIf _CharacterCasing = CasingCharacter.LowerCase Then
            Dim S As String = e.KeyChar
            e.KeyChar = S.ToLower
        End If
    End Sub

    ''' <summary>
    ''' SelectOnly takes precedence over the focus colour; LostFocus always restores
    ''' BackColorLostFocused.
    ''' </summary>
    Private Sub NorvinixComboBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        If vSelectOnly Then
            Me.BackColor = vSelectOnlyColor
        Else
            Me.BackColor = vBackColorFocused
        End If

    End Sub

    ''' <summary>
    ''' Hover and leave both require a non-empty HoverMessage, so with an empty one the hover
    ''' control's text is never touched.
    ''' </summary>
    Private Sub NorvinixComboBox_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseHover
        If Not _HoverControl Is Nothing And _HoverMessage <> "" Then
            _HoverControl.Text = _HoverMessage
        End If
    End Sub
    Private Sub NorvinixComboBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        If Not _HoverControl Is Nothing And _HoverMessage <> "" Then
            _HoverControl.Text = _HoverMessageLeave
        End If
    End Sub

    Private Sub NorvinixComboBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        Me.BackColor = vBackColorLostFocused
    End Sub

    ''' <summary>
    ''' The target's GoSave is invoked by name through GenTool, so any control type with that method
    ''' works here.
    ''' </summary>
    Private Sub GoSave()
        If Not _Control2Change Is Nothing Then
            CLVar.GenTool.InvokeMethodByName(_Control2Change, "GoSave", NorvinixFunctions.FindTypeOption.TextOption)
        End If
    End Sub
    ''' <summary>
    ''' Mode branches are independent If blocks; a blank CommandText or connection string in a
    ''' database mode exits the Sub, which also skips the Name2Initialize step.
    ''' </summary>
    Overloads Sub Refresh_SQL(Optional ByVal SetFirstItem As Boolean = False, Optional ByVal Name2Initialize As String = "")
        If comboType = ComboBox_Type.Number_ComboBox Then
            ' A minimum above the maximum raises the stored maximum to it, so Min 5 and Max 3
            ' produce the single item 5 and Max_Number stays 5 afterwards.
            If Min_Number > vMax_Number Then
                vMax_Number = vMin_number
            End If
            Items.Clear()
            Dim i As Integer
            For i = vMin_number To vMax_Number Step vNumber_Step
                Items.Add(i)
            Next
            If SetFirstItem Then
                If Items.Count > 0 Then
                    SelectedIndex = 0
                End If
            End If
        End If
        If comboType = ComboBox_Type.Single_ComboBox Then
            If _CommandText = "" Or CLVar._ConnectionString = "" Then
                Exit Sub
            End If
            ' The shared CommandText is set before the fill call because FillComboBoxOrListBox
            ' receives only the target control.
            CLVar.GenTool.CommandText = _CommandText
            CLVar.GenTool.FillComboBoxOrListBox(Me)
            If SetFirstItem Then
                If Items.Count > 0 Then
                    SelectedIndex = 0
                End If
            End If
        End If
        If comboType = ComboBox_Type.Database_ComboBox Then
            If _CommandText = "" Or CLVar._ConnectionString = "" Then
                Exit Sub
            End If
            FillCombos(Me, MoreComboBox)
            If SetFirstItem Then
                If Items.Count > 0 Then
                    SelectedIndex = 0
                End If
            End If
        End If
        If comboType = ComboBox_Type.DataBase3ComboBox Then
            If _CommandText = "" Or CLVar._ConnectionString = "" Then
                Exit Sub
            End If
            FillCombos(Me, MoreComboBox, More3ComboBox)
            If SetFirstItem Then
                If Items.Count > 0 Then
                    SelectedIndex = 0
                End If
            End If
        End If
        ' Selects the first item equal to the given name and stops; DoEvents runs once for each
        ' non-matching item, so the form stays responsive on long lists.
        If Name2Initialize <> "" Then
            Dim i As Integer
            For i = 0 To Items.Count - 1
                If Name2Initialize = Items.Item(i) Then
                    SelectedIndex = i
                    Exit For
                End If
                System.Windows.Forms.Application.DoEvents()
            Next
        End If

    End Sub
    ''' <summary>
    ''' Sets the shared CommandText from this control's query and lets GenTool fill this list and
    ''' its parallel list together.
    ''' </summary>
    Overloads Sub FillCombos(ByVal combo1 As System.Windows.Forms.Control, ByVal combo2 As System.Windows.Forms.Control)
        CLVar.GenTool.CommandText = _CommandText
        CLVar.GenTool.FillCombos(combo1, combo2)
    End Sub
    ''' <summary>
    ''' Same as the two-list overload with More3ComboBox as the third list; the two objects created
    ''' after the fill are not used.
    ''' </summary>
    Overloads Sub FillCombos(ByVal combo1 As System.Windows.Forms.Control, ByVal combo2 As System.Windows.Forms.Control, ByVal combo3 As System.Windows.Forms.Control)
        CLVar.GenTool.CommandText = _CommandText
        CLVar.GenTool.FillCombos(combo1, combo2, combo3)
        Dim c3 As ComboBox = New ComboBox
        Dim DS3 As DataSet = New DataSet
    End Sub
    ''' <summary>
    ''' Builds and stores the query, so Tag City, table Customers and where clause "WHERE Active=1"
    ''' give Select distinct City from Customers WHERE Active=1, which the parameterless FillCombo
    ''' later reuses. Blank Tag, table or connection string does nothing.
    ''' </summary>
    Sub FillComboDistinct(ByVal tblname As String, Optional ByVal whereClause As String = "")
        If Me.Tag = "" Or tblname = "" Or CLVar._ConnectionString = "" Then
            Exit Sub
        End If
        _CommandText = "Select distinct " & Me.Tag & " from " & tblname & " " & whereClause
        CLVar.GenTool.CommandText = _CommandText
        CLVar.GenTool.FillComboDistinct(Me, tblname, whereClause)
    End Sub
    ''' <summary>
    ''' The parameter shadows the _CommandText field, so this overload fills from the given query
    ''' without changing the stored one.
    ''' </summary>
    Overloads Sub FillCombo(ByVal _CommandText As String)
        If CLVar._ConnectionString = "" Or _CommandText = "" Then
            Exit Sub
        End If
        CLVar.GenTool.CommandText = _CommandText
        CLVar.GenTool.FillCombo(Me)
    End Sub
    Overloads Sub FillCombo()
        If CLVar._ConnectionString = "" Or _CommandText = "" Then
            Exit Sub
        End If
        CLVar.GenTool.CommandText = _CommandText
        CLVar.GenTool.FillCombo(Me)
    End Sub
    ''' <summary>
    ''' Refreshes the grid first and then the dependent lists, each only when PopulateGridOnClick is
    ''' True and an associated control exists; any exception is reported through CLVar.GrabError
    ''' with the message and the current text.
    ''' </summary>
    Private Sub GoPopulate()
        Try
            If _PopulateGridOnClick And Not _GrdView Is Nothing And Not vAssociateControl Is Nothing Then
                Dim j As String = ""
                Dim AndStr As String = " AND "
                ' The grid's query is read and uppercased only on the first call; later calls
                ' reuse that cached text, so filters do not accumulate.
                If FirstClick = False Then
                    SQL = CLVar.GenTool.GetObjectProp(_GrdView, "CommandText", NorvinixFunctions.FindTypeOption.TextOption)
                    SQL = SQL.ToUpper
                    FirstClick = True
                End If
                ' Starts as " AND " and becomes " WHERE " when the cached query contains no WHERE
                ' anywhere in its text.
                If SQL.Contains("WHERE") = False Then
                    AndStr = " WHERE "
                End If
                ' AccessibleDescription is an optional table qualifier; a value without a dot gets
                ' one added, so "Orders" and Tag "CustID" give " AND Orders.CustID".
                If vAssociateControl.AccessibleDescription Is Nothing = False Then
                    If vAssociateControl.AccessibleDescription.ToString.Trim <> "" Then
                        If vAssociateControl.AccessibleDescription.Trim.Contains(".") Then
                            AndStr &= vAssociateControl.AccessibleDescription.Trim
                        Else
                            AndStr &= vAssociateControl.AccessibleDescription.Trim & "."
                        End If
                    End If
                End If
                ' AccessibleName 0 or blank quotes the text with apostrophes doubled, e.g.
                ' Orders.CustID='C7'; any other value writes Val of the text unquoted.
                If Val(Me.vAssociateControl.AccessibleName) = 0 Then

                    j = AndStr & Trim(vAssociateControl.Tag) & "=" & "'" & vAssociateControl.Text.Replace("'", "''") & "'"
                Else
                    j = AndStr & Trim(vAssociateControl.Tag) & "=" & Val(vAssociateControl.Text)
                End If
                ' The cached base is uppercased but the filter keeps its case, e.g. SELECT * FROM
                ' ORDERS WHERE Orders.CustID='C7'.
                CLVar.GenTool.CommandText = SQL & " " & j
                Dim bol As Boolean
                ' AutoNumberFirstRows is read by name and left False if the grid lacks it;
                ' SerialNoRow must be set before the fill below.
                Try
                    bol = CLVar.GenTool.GetObjectProp(_GrdView, "AutoNumberFirstRows", NorvinixFunctions.FindTypeOption.TextOption)
                Catch ex As Exception
                End Try
                CLVar.GenTool.SerialNoRow = bol
                ' The fill method follows CLVar._FillGridType; a value matching none of the three
                ' leaves the grid unfilled.
                If CLVar._FillGridType = CLVar.FillGridTypeOption.Normal Then
                    CLVar.GenTool.FillGrid(Me._GrdView, Nothing, True)
                ElseIf CLVar._FillGridType = CLVar.FillGridTypeOption.Extended Then
                    CLVar.GenTool.FillGridBool(Me._GrdView, Nothing, True)
                ElseIf CLVar._FillGridType = CLVar.FillGridTypeOption.Binding Then
                    CLVar.GenTool.FillGridBind(Me._GrdView, Nothing, True)
                End If
                ' Puts the cached base query back on the grid so its stored CommandText never
                ' keeps the filter, though it is now uppercased.
                CLVar.GenTool.SetObjectProp(_GrdView, "CommandText", SQL, NorvinixFunctions.FindTypeOption.TextOption)
            End If
            If Not _PopulateControl Is Nothing And Not vAssociateControl Is Nothing And _PopulateGridOnClick Then
                Dim j As String = ""
                Dim AndStr As String = " "
                ' A blank query leaves FirstClick1 False, so the target is re-read on each call
                ' until it returns a non-blank query.
                If FirstClick1 = False Then
                    SQLB = CLVar.GenTool.GetObjectProp(_PopulateControl, "CommandText", NorvinixFunctions.FindTypeOption.TextOption)
                End If
                If SQLB <> "" Then
                    SQLB = SQLB.ToUpper
                    If SQLB.Contains("WHERE") Then
                        AndStr = " AND "
                    Else
                        AndStr = " WHERE "
                    End If
                    FirstClick1 = True
                    If _UseFirstAssociatedControl = False Then
                        If vAssociateControl.AccessibleDescription Is Nothing = False Then
                            If vAssociateControl.AccessibleDescription.ToString.Trim <> "" Then
                                If vAssociateControl.AccessibleDescription.Trim.Contains(".") Then
                                    AndStr &= vAssociateControl.AccessibleDescription.Trim
                                Else
                                    AndStr &= vAssociateControl.AccessibleDescription.Trim & "."
                                End If
                            End If
                        End If
                    Else
                        If Not _ThirdAssociateControl Is Nothing Then
                            If _ThirdAssociateControl.AccessibleDescription Is Nothing = False Then
                                If _ThirdAssociateControl.AccessibleDescription.ToString.Trim <> "" Then
                                    If _ThirdAssociateControl.AccessibleDescription.Trim.Contains(".") Then
                                        AndStr &= _ThirdAssociateControl.AccessibleDescription.Trim
                                    Else
                                        AndStr &= _ThirdAssociateControl.AccessibleDescription.Trim & "."
                                    End If
                                End If
                            End If
                        End If
                    End If

                    If _UseFirstAssociatedControl = False Then
                        If Val(Me.vAssociateControl.AccessibleName) = 0 Then
                            j = AndStr & Trim(vAssociateControl.Tag) & "=" & "'" & vAssociateControl.Text.Replace("'", "''") & "'"
                        Else
                            j = AndStr & Trim(vAssociateControl.Tag) & "=" & Val(vAssociateControl.Text)
                        End If
                    Else
                        If Val(_ThirdAssociateControl.AccessibleName) = 0 Then
                            j = AndStr & Trim(_ThirdAssociateControl.Tag) & "=" & "'" & _ThirdAssociateControl.Text.Replace("'", "''") & "'"
                        Else
                            j = AndStr & Trim(_ThirdAssociateControl.Tag) & "=" & Val(_ThirdAssociateControl.Text)
                        End If
                    End If

                    ' The filtered query is set only for the Refresh_SQL call and then replaced
                    ' with the uppercased base, so the target's next refresh starts unfiltered.
                    CLVar.GenTool.SetObjectProp(_PopulateControl, "CommandText", SQLB & " " & j, NorvinixFunctions.FindTypeOption.TextOption)
                    CLVar.GenTool.InvokeMethodByName(_PopulateControl, "Refresh_SQL", NorvinixFunctions.FindTypeOption.TextOption)
                    CLVar.GenTool.SetObjectProp(_PopulateControl, "CommandText", SQLB, NorvinixFunctions.FindTypeOption.TextOption)

                    ' The second list's query is read fresh each time, not cached, and it receives
                    ' the same filter j, whose WHERE or AND prefix was chosen from SQLB.
                    If Not _xPopulateControl Is Nothing Then
                        Dim SQLX As String = CLVar.GenTool.GetObjectProp(_xPopulateControl, "CommandText", NorvinixFunctions.FindTypeOption.TextOption)
                        CLVar.GenTool.SetObjectProp(_xPopulateControl, "CommandText", SQLX & " " & j, NorvinixFunctions.FindTypeOption.TextOption)
                        CLVar.GenTool.InvokeMethodByName(_xPopulateControl, "Refresh_SQL", NorvinixFunctions.FindTypeOption.TextOption)
                        CLVar.GenTool.SetObjectProp(_xPopulateControl, "CommandText", SQLX, NorvinixFunctions.FindTypeOption.TextOption)
                    End If
                End If
            End If
        Catch ex As Exception
            CLVar.GrabError(ex.Message, Me.Text)
        End Try
    End Sub
End Class
