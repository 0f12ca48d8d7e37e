''' <summary>
''' Extends the WinForms CheckBox so that toggling it drives other controls on the form. One
''' handler, wired to both Click and CheckedChanged, reads the current Checked value. It swaps the
''' caption, then, according to Hide_Show_Control, enables or shows one group of linked controls
''' while disabling or hiding the opposite group. Last, it writes text into the SetOn target
''' controls. Mouse hover and leave handlers put a message into a separate HoverControl and later
''' put the leave text back, and Enter can be turned into Tab. Most properties only store values, so
''' linked controls change only when those events fire.
''' </summary>
Public Class NorvinixCheckBox
    Inherits System.Windows.Forms.CheckBox

#Region "Class Variables"

    ''' <summary>
    ''' The opposite group: in EnableDisableControl mode these are disabled (or pushed through
    ''' SetObjectProp) while checked, and in ShowControl mode they are hidden while checked.
    ''' </summary>
    Private _ActionControl, _ActionControl1 As Control
    ''' <summary>
    ''' Back color painted onto linked TextBoxes while they are disabled; enabled ones go back to
    ''' White.
    ''' </summary>
    Private _ActionControlColor As Color = Color.Gainsboro
    Private _ToolTipText As String = ""
    ''' <summary>
    ''' A ToolTip owned by this control alone; it is disposed in the Disposed handler at the end of
    ''' the class.
    ''' </summary>
    Private ToolTip As New ToolTip
    Private _ToolTipBallon As Boolean = True
    ''' <summary>
    ''' When not empty, replaces Text whenever the box becomes checked; _UnCheckedLabel does the
    ''' same for the unchecked state.
    ''' </summary>
    Private _CheckedLabel As String = ""
    Private _UnCheckedLabel As String = ""
    ''' <summary>
    ''' Defaults to ControlNone (the enum's zero), in which case the click handler leaves every
    ''' linked control's Enabled and Visible untouched.
    ''' </summary>
    Private _Hide_Show_Control As HideShowControl
    Private _UseEnterKey4Tab As Boolean
    ''' <summary>
    ''' Only stored here; nothing in this class reads it.
    ''' </summary>
    Private _NoClearStatus As Boolean = False
    ''' <summary>
    ''' The hover text is written to _HoverControl on hover; the leave text is written back on mouse
    ''' leave.
    ''' </summary>
    Private _HoverMessage As String = ""
    Private _HoverMessageLeave As String = ""
    Private _HoverControl As Control = Nothing

    ''' <summary>
    ''' Defaults to SetObjectEmpty, so the four SetOn targets are blanked unless SetTextValue is
    ''' chosen.
    ''' </summary>
    Private _SetOnChecked As EnumSetValue
    Private _SetOnUnCheckedTextValue As String = ""
    Private _SetOnUnCheckedControl1, _SetOnUnCheckedControl2 As Control
    Private _SetOnCheckedTextValue As String = ""
    Private _SetOnCheckedControl1, _SetOnCheckedControl2 As Control
    ''' <summary>
    ''' The primary group: enabled in EnableDisableControl mode, or made visible in ShowControl
    ''' mode, exactly while the box is checked.
    ''' </summary>
    Private _Control2Enable1, _Control2Enable2 As Control

    ''' <summary>
    ''' Passed as the value argument when an ActionControl that is a RadioButton or CheckBox is
    ''' handed to SetObjectProp on check.
    ''' </summary>
    Private _ForRadionNCheckBox As Boolean

#End Region

    ''' <summary>
    ''' BackColor is set before InitializeComponent, and the font is set after it, so the Tahoma 9
    ''' font is the one that remains.
    ''' </summary>
    Public Sub New()
        Me.BackColor = Color.Transparent
        InitializeComponent()
        Me.Font = New Font("Tahoma", 9)
        ' Registers the tooltip with the still-empty text; ToolTipValue re-registers it whenever
        ' new text is assigned.
        ToolTip.SetToolTip(Me, _ToolTipText)
        ToolTip.IsBalloon = _ToolTipBallon
    End Sub

#Region "ClassProperties"
    <ComponentModel.DefaultValue(0), ComponentModel.Category("Norvinix"), ComponentModel.Description("Select option on what to do with controls chosen")> _
   Public Property SetOnChecked As EnumSetValue
        Get
            Return _SetOnChecked
        End Get
        Set(ByVal value As EnumSetValue)
            _SetOnChecked = value
        End Set
    End Property
    <ComponentModel.DefaultValue(0), ComponentModel.Category("Norvinix"), ComponentModel.Description("Specify value to set when the control is checked")> _
    Public Property SetOnCheckedTextValue() As String
        Get
            Return _SetOnCheckedTextValue
        End Get
        Set(ByVal value As String)
            _SetOnCheckedTextValue = value
        End Set
    End Property

    <ComponentModel.DefaultValue(0), ComponentModel.Category("Norvinix"), ComponentModel.Description("Specify value to set when the control is unchecked")> _
    Public Property SetOnUnCheckedTextValue() As String
        Get
            Return _SetOnUnCheckedTextValue
        End Get
        Set(ByVal value As String)
            _SetOnUnCheckedTextValue = value
        End Set
    End Property

    <ComponentModel.DefaultValue(0), ComponentModel.Category("Norvinix"), ComponentModel.Description("Determines control to initialize when the control is unchecked")> _
    Public Property SetOnUnCheckedControl1() As Control
        Get
            Return _SetOnUnCheckedControl1
        End Get
        Set(ByVal value As Control)
            _SetOnUnCheckedControl1 = value
        End Set
    End Property

    <ComponentModel.DefaultValue(0), ComponentModel.Category("Norvinix"), ComponentModel.Description("Determines control to initialize when the control is unchecked")> _
   Public Property SetOnUnCheckedControl2() As Control
        Get
            Return _SetOnUnCheckedControl2
        End Get
        Set(ByVal value As Control)
            _SetOnUnCheckedControl2 = value
        End Set
    End Property

    <ComponentModel.DefaultValue(0), ComponentModel.Category("Norvinix"), ComponentModel.Description("Determines control to initialize when the control is checked")> _
    Public Property SetOnCheckedControl1() As Control
        Get
            Return _SetOnCheckedControl1
        End Get
        Set(ByVal value As Control)
            _SetOnCheckedControl1 = value
        End Set
    End Property

    <ComponentModel.DefaultValue(0), ComponentModel.Category("Norvinix"), ComponentModel.Description("Determines control to initialize when the control is checked")> _
   Public Property SetOnCheckedControl2() As Control
        Get
            Return _SetOnCheckedControl2
        End Get
        Set(ByVal value As Control)
            _SetOnCheckedControl2 = value
        End Set
    End Property


    <ComponentModel.DefaultValue(0), ComponentModel.Category("Norvinix"), ComponentModel.Description("Specify Hover Control in which hover message will be displayed on")> _
  Public Property HoverControl() As Control
        Get
            Return _HoverControl
        End Get
        Set(ByVal value As Control)
            _HoverControl = value
            ' Assigning a HoverControl copies its current Text into HoverMessageLeave, so the
            ' mouse-leave handler restores what the control showed before. If HoverMessageLeave is
            ' set explicitly, it must be set after HoverControl, or this line overwrites it.
            If Not _HoverControl Is Nothing Then
                _HoverMessageLeave = value.Text
            End If
        End Set
    End Property

    <ComponentModel.DefaultValue(0), ComponentModel.Category("Norvinix"), ComponentModel.Description("Specify Hover Message")> _
    Public Property HoverMessageLeave() As String
        Get
            Return _HoverMessageLeave
        End Get
        Set(ByVal value As String)
            _HoverMessageLeave = value
        End Set
    End Property


    <ComponentModel.DefaultValue(0), ComponentModel.Category("Norvinix"), ComponentModel.Description("Specify Hover Message")> _
    Public Property HoverMessage() As String
        Get
            Return _HoverMessage
        End Get
        Set(ByVal value As String)
            _HoverMessage = value
        End Set
    End Property


    <ComponentModel.DefaultValue(0), ComponentModel.Category("Norvinix"), ComponentModel.Description("Determine whether the control can be cleared during form clear")> _
    Public Property NoClearStatus() As Boolean
        Get
            Return _NoClearStatus
        End Get
        Set(ByVal value As Boolean)
            _NoClearStatus = value
        End Set
    End Property

    <ComponentModel.DefaultValue(0), ComponentModel.Category("Norvinix"), ComponentModel.Description("Use Enter key in lieu of Tab")> _
    Public Property UseEnterKey4Tab() As Boolean
        Get
            Return _UseEnterKey4Tab
        End Get
        Set(ByVal value As Boolean)

            ' Consumed only in the KeyPress handler below, where it turns Enter into a Tab.
            _UseEnterKey4Tab = value
        End Set
    End Property

    <ComponentModel.DefaultValue(0), ComponentModel.Category("Norvinix"), ComponentModel.Description("Hide/Show Control")> _
    Public Property Hide_Show_Control() As HideShowControl
        Get
            Return _Hide_Show_Control
        End Get
        Set(ByVal Value As HideShowControl)
            _Hide_Show_Control = Value
        End Set
    End Property

    <ComponentModel.DefaultValue(0), ComponentModel.Category("Norvinix"), ComponentModel.Description("Displayed when the check box is clicked Yes")> _
    Public Property CheckedLabel() As String
        Get
            Return _CheckedLabel
        End Get
        Set(ByVal Value As String)
            _CheckedLabel = Value
        End Set
    End Property

    <ComponentModel.DefaultValue(0), ComponentModel.Category("Norvinix"), ComponentModel.Description("Displayed when the check box is clicked No")> _
    Public Property UnCheckedLabel() As String
        Get
            Return _UnCheckedLabel
        End Get
        Set(ByVal Value As String)
            _UnCheckedLabel = Value
        End Set
    End Property

    <ComponentModel.DefaultValue(0), ComponentModel.Category("Norvinix"), ComponentModel.Description("Tool Tip Value")> _
    Public Property ToolTipBallon() As Boolean
        Get
            Return _ToolTipBallon
        End Get
        Set(ByVal Value As Boolean)
            _ToolTipBallon = Value
            ' Applied to the live ToolTip at once, not only stored.
            ToolTip.IsBalloon = Value
        End Set
    End Property

    <ComponentModel.DefaultValue(0), ComponentModel.Category("Norvinix"), ComponentModel.Description("Tool Tip Text")> _
    Public Property ToolTipValue() As String
        Get
            Return _ToolTipText
        End Get
        Set(ByVal Value As String)
            _ToolTipText = Value
            ' Re-registers the tooltip so new text takes effect immediately, without recreating
            ' the ToolTip.
            ToolTip.SetToolTip(Me, Value)
        End Set
    End Property

    <ComponentModel.DefaultValue(0), ComponentModel.Category("Norvinix"), ComponentModel.Description("Control to disable when the control is checked")> _
    Public Property ActionControlColor() As Color
        Get
            Return _ActionControlColor
        End Get
        Set(ByVal Value As Color)
            _ActionControlColor = Value
        End Set
    End Property

    <ComponentModel.DefaultValue(0), ComponentModel.Category("Norvinix"), ComponentModel.Description("First control to enable when the control is checked")> _
    Public Property Control2Enable1() As Control
        Get
            Return _Control2Enable1
        End Get
        Set(ByVal value As Control)
            _Control2Enable1 = value
        End Set
    End Property

    <ComponentModel.DefaultValue(0), ComponentModel.Category("Norvinix"), ComponentModel.Description("Second control to enable when the control is checked")> _
    Public Property Control2Enable2() As Control
        Get
            Return _Control2Enable2
        End Get
        Set(ByVal value As Control)
            _Control2Enable2 = value
        End Set
    End Property


    <ComponentModel.DefaultValue(0), ComponentModel.Category("Norvinix"), ComponentModel.Description("Another control to disable when the control is checked")> _
    Public Property ActionControl1() As Control
        Get
            Return _ActionControl1
        End Get
        Set(ByVal value As Control)
            _ActionControl1 = value
        End Set
    End Property


    <ComponentModel.DefaultValue(0), ComponentModel.Category("Norvinix"), ComponentModel.Description("Control to disable when the control is checked")> _
    Public Property ActionControl() As Control
        Get
            Return _ActionControl

        End Get
        Set(ByVal value As Control)
            _ActionControl = value
        End Set
    End Property

    ''' <summary>
    ''' Only used as the value handed to SetObjectProp for RadioButton or CheckBox action controls.
    ''' </summary>
    <ComponentModel.DefaultValue(0), ComponentModel.Category("Norvinix"), ComponentModel.Description("Determine whether the ActionControl can be disabled when the control is clicked")> _
    Public Property ForRadionNCheckBox() As Boolean
        Get
            Return _ForRadionNCheckBox
        End Get
        Set(ByVal value As Boolean)
            _ForRadionNCheckBox = value
        End Set
    End Property


#End Region

#Region "EnumerationVariables"

    ''' <summary>
    ''' ControlNone leaves linked controls alone, ShowControl toggles Visible, and
    ''' EnableDisableControl toggles Enabled and paints TextBox colors.
    ''' </summary>
    Public Enum HideShowControl
        ControlNone
        ShowControl
        EnableDisableControl
    End Enum


    ''' <summary>
    ''' Selects what the SetOn targets receive: an empty string, or the matching
    ''' SetOnChecked/SetOnUnChecked text value.
    ''' </summary>
    Public Enum EnumSetValue
        SetObjectEmpty
        SetTextValue
    End Enum

#End Region

#Region "Events"

    ''' <summary>
    ''' Because it also handles CheckedChanged, setting Checked from code updates the caption and
    ''' linked controls the same way a mouse click does. Every step derives its result from the
    ''' current Checked value alone.
    ''' </summary>
    Private Sub NorvinixCheckBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click, Me.CheckedChanged
        ' Example: with CheckedLabel "Yes" and UnCheckedLabel "No", checking shows "Yes" and
        ' unchecking shows "No". If either label is empty, the caption for that state is left as
        ' it was.
        If _CheckedLabel <> "" Then
            If Checked = True Then
                Me.Text = _CheckedLabel
            End If
        End If

        If _UnCheckedLabel <> "" Then
            If Checked = False Then
                Me.Text = _UnCheckedLabel
            End If
        End If

        ' In this mode the primary group follows Checked while the action controls get the
        ' inverse, each handled by its concrete type.
        If _Hide_Show_Control = HideShowControl.EnableDisableControl Then

            If Not _Control2Enable1 Is Nothing Then
                _Control2Enable1.Enabled = Checked
                ' Only TextBoxes get color feedback: White when enabled, _ActionControlColor when
                ' disabled. Other control types only change Enabled.
                If TypeOf (_Control2Enable1) Is TextBox Then
                    If Checked = True Then
                        _Control2Enable1.BackColor = Color.White
                    Else
                        _Control2Enable1.BackColor = _ActionControlColor
                    End If
                End If
            End If


            If Not _Control2Enable2 Is Nothing Then
                _Control2Enable2.Enabled = Checked
                If TypeOf (_Control2Enable2) Is TextBox Then
                    If Checked = True Then
                        _Control2Enable2.BackColor = Color.White
                    Else
                        Control2Enable2.BackColor = _ActionControlColor
                    End If
                End If
            End If


            If Not _ActionControl Is Nothing Then
                ' For RadioButton or CheckBox targets, the call is made only when this box becomes
                ' checked. Unchecking does nothing to them, so their state is not rolled back.
                If TypeOf (_ActionControl) Is RadioButton Or TypeOf (_ActionControl) Is CheckBox Then
                    If Checked = True Then
                        CLVar.GenTool.SetObjectProp(_ActionControl, "Checked", _ForRadionNCheckBox, NorvinixFunctions.FindTypeOption.TextOption)
                    End If
                ElseIf TypeOf (_ActionControl) Is TextBox Then

                    ' A TextBox action control is disabled, greyed and emptied on check. On
                    ' uncheck it is re-enabled and turned White, but its old text is not restored.
                    If Checked = True Then
                        _ActionControl.Enabled = Not Checked
                        _ActionControl.BackColor = _ActionControlColor
                        _ActionControl.Text = ""
                    Else
                        _ActionControl.Enabled = Not Checked
                        _ActionControl.BackColor = Color.White
                    End If
                Else
                    ' Any other control type simply gets the inverse of Checked as its Enabled
                    ' value.
                    _ActionControl.Enabled = Not Checked
                End If

            ElseIf Not _ActionControl Is Nothing Then
                _ActionControl.Enabled = Checked
            End If

            ' The same type-based rules as for _ActionControl, applied to the second action
            ' control.
            If Not _ActionControl1 Is Nothing Then
                If TypeOf (_ActionControl1) Is RadioButton Or TypeOf (_ActionControl1) Is CheckBox Then
                    If Checked = True Then
                        CLVar.GenTool.SetObjectProp(_ActionControl1, "Checked", _ForRadionNCheckBox, NorvinixFunctions.FindTypeOption.TextOption)
                    End If
                ElseIf TypeOf (_ActionControl1) Is TextBox Then

                    If Checked = True Then
                        _ActionControl1.Enabled = Not Checked
                        _ActionControl1.BackColor = _ActionControlColor
                        _ActionControl1.Text = ""
                    Else
                        _ActionControl1.Enabled = Not Checked
                        _ActionControl1.BackColor = Color.White
                    End If
                Else
                    _ActionControl1.Enabled = Not Checked
                End If
            ElseIf Not _ActionControl1 Is Nothing Then
                _ActionControl1.Enabled = Checked
            End If

        ElseIf _Hide_Show_Control = HideShowControl.ShowControl Then
            ' Example: checking shows both Control2Enable controls and hides both ActionControls.
            ' Unchecking reverses this, so exactly one group is visible at a time.
            If Not _Control2Enable2 Is Nothing Then
                _Control2Enable2.Visible = Checked
            End If

            If Not _ActionControl Is Nothing Then
                _ActionControl.Visible = Not Checked
            End If

            If Not _Control2Enable1 Is Nothing Then
                _Control2Enable1.Visible = Checked
            End If

            If Not _ActionControl1 Is Nothing Then
                _ActionControl1.Visible = Not Checked
            End If
        End If

        ' The SetOnUnChecked targets are written while unchecked, the SetOnChecked targets while
        ' checked. SetOnChecked picks the mode for all four targets: blank text, or the configured value.
        If Not _SetOnUnCheckedControl1 Is Nothing AndAlso Not Checked Then
            ' Example: with SetTextValue, SetOnCheckedTextValue "Y" and SetOnUnCheckedTextValue
            ' "N", checking writes "Y" to the checked targets and unchecking writes "N" to the
            ' unchecked targets. With SetObjectEmpty, both cases write "".
            If _SetOnChecked = EnumSetValue.SetObjectEmpty Then
                _SetOnUnCheckedControl1.Text = ""
            Else
                _SetOnUnCheckedControl1.Text = _SetOnUnCheckedTextValue
            End If
        End If

        If Not _SetOnUnCheckedControl2 Is Nothing AndAlso Not Checked Then
            If _SetOnChecked = EnumSetValue.SetObjectEmpty Then
                _SetOnUnCheckedControl2.Text = ""
            Else
                _SetOnUnCheckedControl2.Text = _SetOnUnCheckedTextValue
            End If
        End If

        If Not _SetOnCheckedControl1 Is Nothing AndAlso Checked Then
            If _SetOnChecked = EnumSetValue.SetObjectEmpty Then
                _SetOnCheckedControl1.Text = ""
            Else
                _SetOnCheckedControl1.Text = _SetOnCheckedTextValue
            End If
        End If

        If Not _SetOnCheckedControl2 Is Nothing AndAlso Checked Then
            If _SetOnChecked = EnumSetValue.SetObjectEmpty Then
                _SetOnCheckedControl2.Text = ""
            Else
                _SetOnCheckedControl2.Text = _SetOnCheckedTextValue
            End If
        End If

    End Sub

    ''' <summary>
    ''' Only Enter is acted on, and only when UseEnterKey4Tab is set; every other key passes through
    ''' to the base CheckBox unchanged.
    ''' </summary>
    Private Sub NorvinixCheckBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        Select Case e.KeyChar
            Case Chr(Keys.Enter)
                If _UseEnterKey4Tab = True Then
                    ' SendKeys queues a Tab keystroke so focus moves to the next control. Marking
                    ' the event handled stops the Enter character from being processed further.
                    SendKeys.Send("{TAB}")
                    e.Handled = True
                End If

        End Select
    End Sub

    ''' <summary>
    ''' An empty HoverMessage leaves the hover control's text unchanged, so hovering has no effect
    ''' until a message is configured.
    ''' </summary>
    Private Sub NorvinixCheckBox_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.MouseHover
        If Not _HoverControl Is Nothing Then
            If Not _HoverMessage = "" Then
                _HoverControl.Text = _HoverMessage
            End If
        End If
    End Sub

    Private Sub NorvinixCheckBox_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.MouseLeave
        If Not _HoverControl Is Nothing Then
            ' Restores the text captured when HoverControl was assigned, or one set later. If the
            ' leave text is empty, the hover message stays shown after the mouse leaves.
            If Not _HoverMessageLeave = "" Then
                _HoverControl.Text = _HoverMessageLeave
            End If
        End If

    End Sub

    Private Sub NorvinixCheckBox_Disposed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Disposed
        ' The ToolTip is created per instance in the field initializer, so it is released together
        ' with this control.
        ToolTip.Dispose()
    End Sub

#End Region

End Class
