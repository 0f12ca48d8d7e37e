' A Windows Forms label that can scroll itself across a host control on a timer and can show an
' optional tooltip. The StartLabelMotion setter starts the timer only when a shared flag on CLVar
' is also True. On each tick the label moves MotionSpeed pixels in the chosen direction and wraps
' to the far side once it passes a bound derived from the host's size. LabelType, LabelString and
' the tooltip properties only configure the text the label shows.
Option Explicit On
Imports System.Windows.Forms
Imports System.Drawing

Public Class NorvinixLabel
    Inherits Label
    Public Enum TypeLabel
        OrdinaryLabel
        EditingMsgLabel
    End Enum
    Dim _StartLabelMotion As Boolean = False, _MotionSpeed As Short = 1

    Private WithEvents TimeTool As New Timer
    Dim _Interval As Short = 100
    Dim _frm As New Control
    Dim _LabelType As TypeLabel
    Dim _MotionDirection As MotionDirectionType = MotionDirectionType.RightDirection

    Dim _ToolTipText As String = ""
    Dim ToolTip As New ToolTip
    Dim _ToolTipBallon As Boolean = True
    ''' <summary>
    ''' Contains an ampersand, so it displays literally only once UseMnemonic is turned off by the
    ''' LabelType setter.
    ''' </summary>
    Dim _LabelString As String = "To edit record;double click the grid,make changes & hit update button"
    <System.ComponentModel.DefaultValue(0)> _
    <System.ComponentModel.Category("Norvinix")> _
    <System.ComponentModel.Description("Label string ")> _
Public Property LabelString() As String
        Get
            Return _LabelString
        End Get
        Set(ByVal value As String)
            ' Only stores the value; the label's Text changes only when LabelType is next set to
            ' EditingMsgLabel, so set LabelString first.
            _LabelString = value
        End Set
    End Property
    <System.ComponentModel.DefaultValue(0)> _
   <System.ComponentModel.Category("Norvinix")> _
   <System.ComponentModel.Description("Label string type")> _
Property LabelType() As TypeLabel
        Get
            Return _LabelType
        End Get
        Set(ByVal value As TypeLabel)
            _LabelType = value
            ' Switching back to OrdinaryLabel does not restore the previous Text or UseMnemonic.
            If value = TypeLabel.EditingMsgLabel Then
                Me.UseMnemonic = False
                Me.Text = _LabelString
            End If

        End Set
    End Property
    <System.ComponentModel.DefaultValue(0)> _
    <System.ComponentModel.Category("Norvinix")> _
    <System.ComponentModel.Description("Tool Tip Value")> _
    Public Property ToolTipBallon() As Boolean
        Get
            Return _ToolTipBallon
        End Get
        Set(ByVal value As Boolean)
            _ToolTipBallon = value
            ToolTip.IsBalloon = value
        End Set
    End Property

    <System.ComponentModel.Category("Norvinix")> _
    <System.ComponentModel.Description("Tool Tip Text")> _
    <System.ComponentModel.DefaultValue(0)> _
    Public Property ToolTipValue() As String
        Get
            Return _ToolTipText
        End Get
        Set(ByVal value As String)
            _ToolTipText = value
            ' Registers the text with the ToolTip for this label, replacing the empty text
            ' registered in the constructor.
            ToolTip.SetToolTip(Me, value)
        End Set
    End Property
    <System.ComponentModel.Category("Norvinix")> _
    <System.ComponentModel.DefaultValue(0)> _
    <System.ComponentModel.Description("Determines the active control that the control wil display on")> _
    Public Property frm() As Control
        Get
            Return _frm
        End Get
        Set(ByVal value As Control)
            _frm = value
            ' Clearing the host stops the timer and resets the motion flag through its setter.
            If _frm Is Nothing Then
                TimeTool.Enabled = False
                StartLabelMotion = False
            End If

        End Set
    End Property
    <System.ComponentModel.DefaultValue(0)> _
    <System.ComponentModel.Category("Norvinix")> _
    <System.ComponentModel.Description("Determines the motion direction")> _
    Public Property MotionDirection() As MotionDirectionType
        Get
            Return _MotionDirection
        End Get
        Set(ByVal value As MotionDirectionType)
            _MotionDirection = value
        End Set
    End Property
    Public Enum MotionDirectionType
        LeftDirection
        RightDirection
        DownDirection
        UpDirection
    End Enum
    <System.ComponentModel.Category("Norvinix")> _
    <System.ComponentModel.DefaultValue(0)> _
    <System.ComponentModel.Description("Determines the millseconds speed of the timer control")> _
    Public Property Interval() As Short
        Get
            Return _Interval
        End Get
        Set(ByVal value As Short)
            _Interval = value
            ' Passed straight to the Windows Forms Timer, which rejects values below 1.
            TimeTool.Interval = value
        End Set
    End Property
    <System.ComponentModel.Category("Norvinix")> _
    <System.ComponentModel.DefaultValue(0)> _
     <System.ComponentModel.Description("Determines the speed of the motion")> _
    Public Property MotionSpeed() As Short
        Get
            Return _MotionSpeed
        End Get
        Set(ByVal value As Short)
            ' Pixels moved per tick; the Tick handler subtracts it for Left and Up and adds it for
            ' Right and Down.
            _MotionSpeed = value
        End Set
    End Property
    <System.ComponentModel.Category("Norvinix")> _
        <System.ComponentModel.DefaultValue(0)> _
        <System.ComponentModel.Description("Halts Label Motion")> _
    Public Property StartLabelMotion() As Boolean
        Get
            Return _StartLabelMotion
        End Get
        Set(ByVal value As Boolean)
            _StartLabelMotion = value
            ' Both flags must be True. The check runs only when this property is set, so later
            ' changes to the CLVar flag have no effect until StartLabelMotion is assigned again.
            If value = True And CLVar.StartLabelMovementGlobal = True Then
                TimeTool.Enabled = True
            Else
                TimeTool.Enabled = False
            End If
        End Set
    End Property
    Private Sub TimeTool_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimeTool.Tick
        ' Stops the handler before it reads _frm's size.
        If _frm Is Nothing Then Exit Sub
        Try
            If _MotionDirection = MotionDirectionType.RightDirection Then
                Me.Left = (Me.Left + _MotionSpeed)
                ' For example, with a 300-pixel host, a 100-pixel label and speed 1, Left goes
                ' past 400 at 401 and resets to -110, so the label re-enters from just beyond the
                ' left edge.
                If Me.Left > _frm.Width + Me.Width Then
                    Me.Left = (0 - Me.Width) - 10
                End If
            End If
            If _MotionDirection = MotionDirectionType.DownDirection Then
                Me.Top = Me.Top + _MotionSpeed
                ' The vertical wrap is measured against the host's Height.
                If Me.Top > _frm.Height + Me.Height + 20 Then
                    ' Restarts the label near the top, with 20 pixels of its height already
                    ' showing.
                    Me.Top = (0 - Me.Height) + 20
                End If

            End If
            If _MotionDirection = MotionDirectionType.LeftDirection Then
                Me.Left = (Me.Left - _MotionSpeed)
                ' The label must be 50 pixels fully past the left edge before it jumps to 20
                ' pixels beyond the host's right edge.
                If Me.Left < (0 - Me.Width) - 50 Then
                    Me.Left = _frm.Width + 20
                End If
            End If
            If _MotionDirection = MotionDirectionType.UpDirection Then
                Me.Top = Me.Top - _MotionSpeed
                ' The lower bound uses the host's Top, but the restart position uses its Height,
                ' which places the label 50 pixels above the host's bottom.
                If Me.Top < (_frm.Top - Me.Height) - 200 Then
                    Me.Top = _frm.Height - 50
                End If
            End If
        Catch ex As Exception

        End Try


    End Sub
    Public Sub New()
        InitializeComponent()
        ' Registers the label with the ToolTip using the current, initially empty, text.
        ToolTip.SetToolTip(Me, _ToolTipText)
        Me.BackColor = Color.Transparent
        Me.Font = New Font("Tahoma", 9)

    End Sub
    Private Sub NorvinixLabel_DisposedRelease(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Runs when the label is disposed, so it stops the timer and releases the timer and
        ' tooltip objects this label created.
        TimeTool.Enabled = False
        TimeTool.Dispose()
        ToolTip.Dispose()
    End Sub

End Class
