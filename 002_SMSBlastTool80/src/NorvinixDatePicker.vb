Imports System.Drawing
Imports System.Windows.Forms
Imports System.ComponentModel
Public Class NorvinixDatePicker
    Inherits SMS_Blast_Tool_8._0.NorvinixTextBox
    Public Enum AlignDateTime
        DTPAlignRight = 1
        DTPAlignLeft = 0
    End Enum

    Public Event CompleteOtherJob()

    Private WithEvents DTP As DateTimePicker

    Private _MySQL_DateType As Boolean = True

    Private ToolTop1 As System.Windows.Forms.ToolTip
    Private _ToolTipText As String = "Click at the nudge to display calender. Entry format: yyyy-mm-dd"
    Private _DateTimeAlign As AlignDateTime = AlignDateTime.DTPAlignRight
    Private _HideAssociatedControl As Boolean = True
    Private _Initialize2CurrentDate As Boolean = True
    Private _OnClearInitialize As Boolean = True
    Private _UseEnterKey4Tab As Boolean
    Private _fixCurrentDate As Boolean

    Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.ToolTop1 = New ToolTip()
        Me.DTP = New DateTimePicker                                                                                          'DateTimePicker
        Me.Name = "NorvinixDTPicker"
        Me.DTP.Visible = True

        ' 20 wide, to match the 24-pixel offset used by DTPArrange.
        Me.DTP.Size = New System.Drawing.Size(20, Me.Size.Height)
        Me.DTP.Cursor = Cursors.Arrow

        Me.ToolTop1.SetToolTip(Me, _ToolTipText)

        TextAlign = HorizontalAlignment.Right
        ' Multiline lets the box take the picker's height plus 4 below. A single-line text box
        ' keeps its font height.
        Multiline = True
        Me.Size = New System.Drawing.Size(Me.Size.Width, Me.DTP.Size.Height + 4)

        Me.Controls.Add(Me.DTP)
        ' Add any initialization after the InitializeComponent() call.
        Me.Text = Format(Now, "yyyy-MM-dd")
        Me.Font = New Font("Tahoma", 9)

    End Sub

    <Category("Norvinix"), DefaultValue(False), Description("Use Enter key in lieu of Tab")> _
     Public Property UseEnterKey4Tab() As Boolean
        Get
            Return _UseEnterKey4Tab
        End Get
        Set(ByVal Value As Boolean)
            _UseEnterKey4Tab = Value
        End Set
    End Property

    <Category("Norvinix"), DefaultValue(True), Description("Determines whether the control can be initialized with current date after clear control command is issued")> _
     Public Property OnClearInitialize() As Boolean
        Get
            Return _OnClearInitialize
        End Get
        Set(ByVal Value As Boolean)
            _OnClearInitialize = Value
        End Set
    End Property

    Public Property fixCurrentDate() As Boolean
        Get
            fixCurrentDate = _fixCurrentDate
        End Get
        Set(ByVal Value As Boolean)
            _fixCurrentDate = Value
        End Set
    End Property


    <DefaultValue(True), Category("Norvinix"), Description("Determines whether the control can be initialized with date")> _
    Public Property Initialize2CurrentDate() As Boolean
        Get
            Return _Initialize2CurrentDate
        End Get
        Set(ByVal Value As Boolean)
            _Initialize2CurrentDate = Value
            If Value = True Then
                ' Takes effect at once: the box is filled with today or emptied when the property
                ' is set.
                Me.Text = Format(Now, "yyyy-MM-dd")
            Else
                Me.Text = ""
            End If
        End Set
    End Property

    <Category("Norvinix"), DefaultValue(CStr(Nothing)), Description("Unique Control Identification")> _
    Public ReadOnly Property NorvinixDateTimeUniqueName() As String
        Get
            Return ""
        End Get
    End Property


    <DefaultValue(True), Category("Norvinix"), Description("Hide associated control")> _
    Public Property HideAssociatedControl() As Boolean
        Get
            Return _HideAssociatedControl
        End Get
        Set(ByVal Value As Boolean)
            _HideAssociatedControl = Value
            ' The value goes straight to the picker's Visible, so True keeps the calendar button
            ' shown.
            Me.DTP.Visible = Value
        End Set
    End Property

    <DefaultValue(AlignDateTime.DTPAlignRight), Category("Norvinix"), Description("DateTimePicker Allignment")> _
    Public Property DateTimeAlign() As AlignDateTime
        Get
            Return _DateTimeAlign
        End Get
        Set(ByVal Value As AlignDateTime)
            Try
                _DateTimeAlign = Value
                If Value = AlignDateTime.DTPAlignRight Then
                    ' Same placement as DTPArrange; keep both in step.
                    Me.DTP.Location = New Size(Me.Size.Width - 24, 0)
                    TextAlign = HorizontalAlignment.Left
                Else
                    Me.DTP.Location = New Size(0, 0)
                    TextAlign = HorizontalAlignment.Right
                End If
            Catch ex As Exception
            End Try
        End Set
    End Property

    <DefaultValue(CStr(Nothing)), Category("Norvinix"), Description("Text to indicate what the added control should do")> _
    Public Property ToolTipText() As String
        Get
            Return _ToolTipText
        End Get
        Set(ByVal Value As String)
            _ToolTipText = Value
            Me.ToolTop1.SetToolTip(Me, _ToolTipText)
        End Set
    End Property


    <DefaultValue(True), Category("Norvinix"), Description("The format in which the date is to be displayed into the box")> _
    Public Property MySQL_DateType() As Boolean
        Get
            Return _MySQL_DateType
        End Get
        Set(ByVal Value As Boolean)
            _MySQL_DateType = Value
        End Set
    End Property

    Private Sub DTP_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DTP.TextChanged
        If _MySQL_DateType = True Then
            ' Only in this mode does a calendar pick overwrite the box. CompleteOtherJob is raised
            ' either way.
            Me.Text = Format(DTP.Value.Date, "yyyy-MM-dd")
        End If

        RaiseEvent CompleteOtherJob()

    End Sub

    Private Sub DTPArrange()
        Try
            If _DateTimeAlign = AlignDateTime.DTPAlignRight Then
                ' The picker is 20 wide, so 24 leaves a 4-pixel gap at the right; at width 120 it
                ' sits at x = 96. Text is aligned to the far side so it does not run under the
                ' picker.
                Me.DTP.Location = New Size(Me.Size.Width - 24, 0)
                TextAlign = HorizontalAlignment.Left
            Else
                Me.DTP.Location = New Size(0, 0)
                TextAlign = HorizontalAlignment.Right
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub NorvinixDatePicker_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Select Case True
            Case e.KeyChar = ChrW(13) And _UseEnterKey4Tab = True                    'Enter Key
                SendKeys.Send("{TAB}")
                ' Handled stops the Enter from reaching the multiline box as a new line once focus
                ' has moved on.
                e.Handled = True
            Case Else
        End Select

    End Sub

    Private Sub NorvinixDatePicker_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Both Resize and SizeChanged re-place the picker so it follows the right edge.
        Call DTPArrange()
    End Sub

    Private Sub NorvinixDatePicker_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        Call DTPArrange()
    End Sub

    Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
        If Me.Initialize2CurrentDate = True And dbHandleState = True Then
            If _fixCurrentDate = True Then
                ' With fixCurrentDate, Initialize2CurrentDate and dbHandleState all True, any edit
                ' is put back to today's date.
                Me.Text = Format(Now, "yyyy-MM-dd")
            End If
        End If
        MyBase.OnTextChanged(e)
    End Sub

    Private Sub NorvinixDatePicker_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Me.ToolTop1.Dispose()
    End Sub

    Private Sub NorvinixDTPicker_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Validated
        Try
            ' Text that is not a date is cleared when the box is left.
            If IsDate(Text) = False Then
                Me.Text = ""
            Else
                Dim strval As String
                Dim substring() As String
                substring = Split(Me.Text, "-")
                If Len(Trim(substring(0))) = 4 Then
                    Me.DTP.Value = CDate(Me.Text)
                    Me.Text = Format(Me.DTP.Value.Date, "yyyy-MM-dd")
                Else
                    ' A day-first entry is reversed into year-first, so 25-12-2023 becomes
                    ' 2023-12-25. Other valid entries, such as slashed or month-first ones, are
                    ' read as typed.
                    If UBound(substring) = 2 AndAlso IsDate(substring(2) & "-" & substring(1) & "-" & substring(0)) Then
                        strval = substring(2) & "-" & substring(1) & "-" & substring(0)
                    Else
                        strval = Me.Text
                    End If
                    Me.DTP.Value = CDate(strval)
                    Me.Text = Format(Me.DTP.Value.Date, "yyyy-MM-dd")

                End If

            End If
        Catch ex As Exception
        End Try

    End Sub

End Class
