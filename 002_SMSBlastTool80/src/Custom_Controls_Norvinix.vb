Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms


Public Class NorvinixTextAssociate
    Inherits SMS_Blast_Tool_8._0.NorvinixTextBox

    Private _AssociatedControl As Control = Nothing

#Region "Norvinix Designer"

#Region "Property 1"
    <System.ComponentModel.DescriptionAttribute("Control Whose location is to be associated to this object"), _
           System.ComponentModel.Category("Norvinix"), _
          System.ComponentModel.DefaultValueAttribute(0)> _
    Property AssociatedControl() As Control
        Get
            Return _AssociatedControl
        End Get
        Set(ByVal _Value As Control)
            ' Assigning the control does not move it. It is placed only on the next move or resize
            ' of this box.
            _AssociatedControl = _Value
        End Set
    End Property
#End Region

#Region "Property 2"
    Private _ShowAssControl As Boolean = True
    <System.ComponentModel.Description("Changes the visible effect of the associated control"), _
    System.ComponentModel.Category("Norvinix"), _
    DefaultValue(0)> _
    Property ShowAssControl() As Boolean
        Get
            Return _ShowAssControl
        End Get
        Set(ByVal _Value As Boolean)
            _ShowAssControl = _Value
            ' This applies only to a control already assigned. If AssociatedControl is set later,
            ' its visibility stays as it was until this property is set again.
            If Not _AssociatedControl Is Nothing Then _AssociatedControl.Visible = _Value
        End Set
    End Property
#End Region

#End Region

#Region "Event Initialization"

    Private Sub NorvinixAssociate_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
        ' Keeps the associated control flush against this box's right edge with the same top. For
        ' example, a box at X=10, Y=40 with Width 120 puts the associated control at (130, 40).
        If Not _AssociatedControl Is Nothing Then _AssociatedControl.Location = New Size(Me.Width + Me.Location.X, Me.Location.Y)
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub NorvinixAssociate_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Resizing moves the right edge without raising LocationChanged, so the same placement is
        ' repeated here.
        If Not _AssociatedControl Is Nothing Then _AssociatedControl.Location = New Size(Me.Width + Me.Location.X, Me.Location.Y)
    End Sub
#End Region

End Class

Public Class NorvinixRadioButton
    Inherits RadioButton

#Region "Key_Even List and Declaration"

#Region "Declaration"
    Private _ToolTipText As String = ""
    Private ToolTip As New ToolTip()
    Private _ToolTipBallon As Boolean = True

    Private _Control2HideOnChecked As Control
    Private _Control2UnHideOnChecked As Control
    Private _Control2Enable As Control
    Private _OnEnableAction As OnEnableDoWhat
    Private _SetTextOnEnable As String
    Private _Control2EnableSecond As Control
    ''' <summary>
    ''' The named system colour follows the Windows theme's button face colour.
    ''' </summary>
    Private _ColorOnDisable As Color = Color.FromName("ButtonFace")
    Private _ControlNormalColor As Color = Color.White

    Dim _CheckedLabel As String = ""
    Private _UnCheckedLabel As String = ""


    Private _UseEnterKey4Tab As Boolean
    Private _NoClearStatus As Boolean = False

    Private _HoverMessage As String = ""
    Private _HoverMessageLeave As String = ""
    Private _HoverControl As Control = Nothing
    Private _Control2Disable1 As Control
    Private _Control2Disable2 As Control
#End Region

#Region "Terna Label Property"
    ''' <summary>
    ''' SetEmpty is 0 and therefore the default. Linked controls are blanked on each toggle unless
    ''' SetValue is chosen.
    ''' </summary>
    Public Enum OnEnableDoWhat
        SetEmpty = 0
        SetValue
    End Enum

#End Region

#Region "Property 1"
    <System.ComponentModel.DescriptionAttribute("Determines control to set Disable"), _
         System.ComponentModel.Category("Norvinix"), _
         System.ComponentModel.DefaultValueAttribute(0)> _
    Property Control2Disable1() As Control
        Get
            Return _Control2Disable1
        End Get
        Set(ByVal Value As Control)
                _Control2Disable1 = Value
        End Set
    End Property
#End Region

#Region "Property 2"
    <System.ComponentModel.DescriptionAttribute("Determines second control to set Disable"), _
           System.ComponentModel.Category("Norvinix"), _
           System.ComponentModel.DefaultValueAttribute(0)> _
    Property Control2Disable2() As Control
        Get
            Return _Control2Disable2
        End Get
        Set(ByVal Value As Control)
            _Control2Disable2 = Value
        End Set
    End Property
#End Region

#Region "Property 3"
    <System.ComponentModel.DescriptionAttribute("Specify Hover Control in which hover message will be displayed on"), _
     System.ComponentModel.Category("Norvinix"), _
     System.ComponentModel.DefaultValueAttribute(0)> _
    Property HoverControl() As Control
        Get
            Return _HoverControl
        End Get
        Set(ByVal _Value As Control)
            _HoverControl = _Value
            ' Assigning HoverControl overwrites HoverMessageLeave with that control's current
            ' Text. Set HoverMessageLeave after HoverControl to keep a different value.
            If Not _HoverControl Is Nothing Then _HoverMessageLeave = _Value.Text
        End Set
    End Property
#End Region

#Region "Property 4"
    <System.ComponentModel.DescriptionAttribute("Specify Hover Message"), _
     System.ComponentModel.Category("Norvinix"), _
     System.ComponentModel.DefaultValueAttribute(0)> _
    Property HoverMessageLeave() As String
        Get
            Return _HoverMessageLeave
        End Get
        Set(ByVal _Value As String)
            _HoverMessageLeave = _Value
        End Set
    End Property
#End Region

#Region "Property 4"
    <System.ComponentModel.DescriptionAttribute("Specify Hover Message"), _
     System.ComponentModel.Category("Norvinix"), _
     System.ComponentModel.DefaultValueAttribute(0)> _
    Property HoverMessage() As String
        Get
            Return _HoverMessage
        End Get
        Set(ByVal _Value As String)
            _HoverMessage = _Value
        End Set
    End Property
#End Region

#Region "Property 5"
    <System.ComponentModel.DescriptionAttribute("Determine whether the control can be cleared during form clear"), _
           System.ComponentModel.Category("Norvinix"), _
           System.ComponentModel.DefaultValueAttribute(0)> _
    Property NoClearStatus() As Boolean
        Get
            Return _NoClearStatus
        End Get
        Set(ByVal _Value As Boolean)
            _NoClearStatus = _Value
        End Set
    End Property
#End Region


#Region "Property 6"
    <System.ComponentModel.DescriptionAttribute("Use Enter key in lieu of Tab"), _
     System.ComponentModel.Category("Norvinix"), _
     System.ComponentModel.DefaultValueAttribute(0)> _
Property UseEnterKey4Tab() As Boolean
        Get
            Return _UseEnterKey4Tab
        End Get
        Set(ByVal _Value As Boolean)
            _UseEnterKey4Tab = _Value
        End Set
    End Property
#End Region

#Region "Property 7"
    <System.ComponentModel.DescriptionAttribute("Controls normal color"), _
     System.ComponentModel.Category("Norvinix"), _
     System.ComponentModel.DefaultValueAttribute(0)> _
    Public Property ControlNormalColor() As Color
        Get
            Return _ControlNormalColor
        End Get
        Set(ByVal _Value As Color)
            _ControlNormalColor = _Value
        End Set
    End Property
#End Region

#Region "Property 8"
    <System.ComponentModel.DescriptionAttribute("Color to show when control is disabled"), _
     System.ComponentModel.Category("Norvinix"), _
     System.ComponentModel.DefaultValueAttribute(0)> _
    Public Property ColorOnDisable() As Color
        Get
            Return _ColorOnDisable
        End Get
        Set(ByVal _Value As Color)
            _ColorOnDisable = _Value
        End Set
    End Property
#End Region

#Region "Property 9"

    <System.ComponentModel.DescriptionAttribute("Displayed when the check box is clicked Yes"), _
               System.ComponentModel.Category("Norvinix"), _
               System.ComponentModel.DefaultValueAttribute(0)> _
    Public Property CheckedLabel() As String
        Get
            Return _CheckedLabel
        End Get
        Set(ByVal _Value As String)
            _CheckedLabel = _Value
        End Set
    End Property
#End Region

#Region "Property 10"
    <System.ComponentModel.DescriptionAttribute("Displayed when the check box is clicked No"), _
               System.ComponentModel.Category("Norvinix"), _
               System.ComponentModel.DefaultValueAttribute(0)> _
    Public Property UnCheckedLabel() As String
        Get
            Return _UnCheckedLabel
        End Get
        Set(ByVal _Value As String)
            _UnCheckedLabel = _Value
        End Set
    End Property

#End Region

#Region "Property 11"
    <System.ComponentModel.Description("Tool Tip Value"), _
      System.ComponentModel.Category("Norvinix"), _
      System.ComponentModel.DefaultValue(0)> _
    Property ToolTipBallon() As Boolean
        Get
            Return _ToolTipBallon
        End Get
        Set(ByVal _Value As Boolean)
            _ToolTipBallon = _Value
            ' IsBalloon affects every tip shown by this ToolTip instance. The field starts True,
            ' but the ToolTip itself is switched only when this setter runs.
            ToolTip.IsBalloon = _Value
        End Set
    End Property
#End Region

#Region "Property 12"
    <System.ComponentModel.Category("Norvinix"), _
    System.ComponentModel.Description("Tool Tip Text"), _
    System.ComponentModel.DefaultValue(0)> _
    Public Property ToolTipValue() As String
        Get
            Return _ToolTipText
        End Get
        Set(ByVal _Value As String)
            _ToolTipText = _Value
            ' Re-registers the tip each time, so an empty string leaves the control with no
            ' visible tip.
            ToolTip.SetToolTip(Me, _Value)
        End Set
    End Property
#End Region

#Region "Property 13"

    <System.ComponentModel.DescriptionAttribute("Determines text to set on the Enable control"), _
               System.ComponentModel.Category("Norvinix"), _
               System.ComponentModel.DefaultValueAttribute(0)> _
    Property SetTextOnEnable() As String
        Get
            Return _SetTextOnEnable
        End Get
        Set(ByVal _Value As String)
            _SetTextOnEnable = _Value
        End Set
    End Property
#End Region

#Region "Property 14"
    <System.ComponentModel.DescriptionAttribute("Determine what to do when item is set to Enable"), _
               System.ComponentModel.Category("Norvinix"), _
               System.ComponentModel.DefaultValueAttribute(0)> _
    Property OnEnableAction() As OnEnableDoWhat
        Get
            Return _OnEnableAction
        End Get
        Set(ByVal _Value As OnEnableDoWhat)
            _OnEnableAction = _Value
        End Set
    End Property
#End Region

#Region "Property 15"
    <System.ComponentModel.DescriptionAttribute("Specifies control to hide when control is checked"), _
               System.ComponentModel.Category("Norvinix"), _
               System.ComponentModel.DefaultValueAttribute(0)> _
    Property Control2HideOnChecked() As Control
        Get
            Return _Control2HideOnChecked
        End Get
        Set(ByVal _Value As Control)
            _Control2HideOnChecked = _Value
        End Set
    End Property
#End Region

#Region "Property 16"
    <System.ComponentModel.DescriptionAttribute("Specifies control to unhide when control is checked"), _
               System.ComponentModel.Category("Norvinix"), _
               System.ComponentModel.DefaultValueAttribute(0)> _
    Property Control2UnHideOnChecked() As Control
        Get
            Return _Control2UnHideOnChecked
        End Get
        Set(ByVal _Value As Control)
            _Control2UnHideOnChecked = _Value
        End Set
    End Property
#End Region

#Region "Property 17"
    <System.ComponentModel.DescriptionAttribute("Determines control to set Enable"), _
     System.ComponentModel.Category("Norvinix"), _
     System.ComponentModel.DefaultValueAttribute(0)> _
    Property Control2Enable() As Control
        Get
            Return _Control2Enable
        End Get
        Set(ByVal _Value As Control)
            _Control2Enable = _Value
        End Set
    End Property
#End Region

#Region "Property 18"
   
    <System.ComponentModel.DescriptionAttribute("Determines second control to set Enable"), _
    System.ComponentModel.Category("Norvinix"), _
    System.ComponentModel.DefaultValueAttribute(0)> _
    Property Control2EnableSecond() As Control
        Get
            Return _Control2EnableSecond
        End Get
        Set(ByVal _Value As Control)
            _Control2EnableSecond = _Value
        End Set
    End Property
#End Region

#Region "Event 1"
    ''' <summary>
    ''' In a radio group this runs on both the button being checked and the one being unchecked, so
    ''' each linked control is updated in both directions.
    ''' </summary>
    Private Sub NorvinixRadioButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.CheckedChanged
        Dim X As Exception
        ' An exception from any linked control ends the remaining updates and is not passed on.
        ' Controls after the failing one keep their old state.
        Try
            ' Hide and unhide are exact opposites of Checked, so the control is shown again when
            ' the button is cleared.
            If Not _Control2HideOnChecked Is Nothing Then _Control2HideOnChecked.Visible = Not Me.Checked
            If Not _Control2UnHideOnChecked Is Nothing Then _Control2UnHideOnChecked.Visible = Me.Checked
            If Not _Control2Enable Is Nothing Then
                _Control2Enable.Enabled = Me.Checked
                If Me.Checked Then _Control2Enable.BackColor = _ControlNormalColor Else _Control2Enable.BackColor = _ColorOnDisable
                ' The text is written on every toggle, not only when enabling. Whatever the user
                ' typed is lost whenever the button changes state.
                If _OnEnableAction = OnEnableDoWhat.SetEmpty Then _Control2Enable.Text = "" Else _Control2Enable.Text = _SetTextOnEnable
            End If
            If Not _Control2EnableSecond Is Nothing Then
                _Control2EnableSecond.Enabled = Me.Checked
                If Me.Checked Then _Control2EnableSecond.BackColor = _ControlNormalColor Else _Control2EnableSecond.BackColor = _ColorOnDisable
                If _OnEnableAction = OnEnableDoWhat.SetEmpty Then _Control2EnableSecond.Text = "" Else _Control2EnableSecond.Text = _SetTextOnEnable
            End If
            ' Disable targets mirror the enable targets: they are greyed with ColorOnDisable while
            ' checked and get ControlNormalColor back when unchecked.
            If Not _Control2Disable1 Is Nothing Then
                _Control2Disable1.Enabled = Not Me.Checked
                If Not Me.Checked Then _Control2Disable1.BackColor = _ControlNormalColor Else _Control2Disable1.BackColor = _ColorOnDisable
                ' OnEnableAction also decides the text of the disable targets, so one setting
                ' covers all four linked controls.
                If _OnEnableAction = OnEnableDoWhat.SetEmpty Then _Control2Disable1.Text = "" Else _Control2Disable1.Text = _SetTextOnEnable
            End If
            If Not _Control2Disable2 Is Nothing Then
                _Control2Disable2.Enabled = Not Me.Checked
                If Not Me.Checked Then _Control2Disable2.BackColor = _ControlNormalColor Else _Control2Disable2.BackColor = _ColorOnDisable
                If _OnEnableAction = OnEnableDoWhat.SetEmpty Then _Control2Disable2.Text = "" Else _Control2Disable2.Text = _SetTextOnEnable
            End If
            ' An empty label leaves Me.Text unchanged for that state, so one label can be set
            ' without the other.
            If _CheckedLabel <> "" Then
                If Me.Checked Then Me.Text = _CheckedLabel
            End If
            If _UnCheckedLabel <> "" Then
                If Not Me.Checked Then Me.Text = _UnCheckedLabel
            End If
        Catch ex As Exception
            X = ex
        End Try
    End Sub
#End Region

#Region "Event 2"
    Private Sub NorvinixRadioButton_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        Select Case e.KeyChar
            ' The colon makes both statements part of the If. Enter is marked handled only when
            ' the Tab is sent; otherwise it passes through unchanged.
            Case Chr(Keys.Enter) : If _UseEnterKey4Tab Then SendKeys.Send("{TAB}") : e.Handled = True
            Case Else :
        End Select
    End Sub
#End Region

#Region "Event 3"
    Private Sub NorvinixRadioButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseHover
        ' An empty HoverMessage leaves the hover control's text alone.
        If Not _HoverControl Is Nothing AndAlso _HoverMessage <> "" Then _HoverControl.Text = _HoverMessage
    End Sub
#End Region

#Region "Event 4"
    Private Sub NorvinixRadioButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave
        ' Restores the text captured when HoverControl was assigned, unless it is empty.
        If Not _HoverControl Is Nothing AndAlso _HoverMessageLeave <> "" Then _HoverControl.Text = _HoverMessageLeave
    End Sub
#End Region


#Region "Designer Module"
    Public Sub New()
        ' Registers an empty tip before the designer properties are applied. ToolTipValue replaces
        ' it once set.
        ToolTip.SetToolTip(Me, _ToolTipText)
        InitializeComponent()
        ' A transparent background lets the button blend with the parent container.
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Font = New Font("Tahoma", 9.0!)
    End Sub
#End Region

#End Region

End Class
