' A base Windows Forms form that fills a designer-chosen DataGridView from a SQL statement, either
' during Load or once on first Shown, as OnLoadType selects. The grid, SQL, user TextBoxes, help
' bookmark and display flag are all set as properties on the derived form. Key presses, mouse
' moves and hovers reset CLVar.NumberReady to CLVar.AutoSwitchTime. F1 opens a help page at the
' bookmark, and Escape sets the grid's CancelProcess. After the form is shown, its controls are
' walked recursively to re-run the current-date setting on date pickers.
Imports System.ComponentModel

Public Class BaseForm
#Region "Variable Declaration - Property Declaration"
    ''' <summary>
    ''' Set the first time Shown runs a fill, so an ActivateType fill happens at most once per form
    ''' instance.
    ''' </summary>
    Private JustOnce As Boolean = False
    Public Enum OnloadActionTypeOption As UShort
        LoadType = 0
        ActivateType = 1
    End Enum
    ''' <summary>
    ''' Defaults to ActivateType, so a form that never sets OnLoadType fills its grid in Shown
    ''' rather than in Load.
    ''' </summary>
    Private _OnloadType As OnloadActionTypeOption = OnloadActionTypeOption.ActivateType
    Private _SQL As String = ""
    Private _grdView As DataGridView
    Private _UserIDTextBox As TextBox
    Private _UserFullNameTextBox As TextBox
    Private _ShowNormalDisplay As Boolean
    Private _BookmarkLink As String = ""

    <Category("Norvinix"), DescriptionAttribute("This determines the bookmark link for help"), DefaultValue(0)> _
   Public Property BookmarkLink() As String 'Use to bind the property to string value
        Get
            Return _BookmarkLink
        End Get
        Set(ByVal Value As String)
            _BookmarkLink = Value
        End Set
    End Property
    <Category("Norvinix"), DescriptionAttribute("The TextBox that would be initialized to User name"), DefaultValue(0)> _
   Public Property UserFullNameTextBox() As TextBox
        Get
            Return _UserFullNameTextBox
        End Get
        Set(ByVal Value As TextBox)
            _UserFullNameTextBox = Value
        End Set
    End Property

    <Category("Norvinix"), DescriptionAttribute("The TextBox that would be initialized to UserID"), DefaultValue(0)> _
    Public Property UserIDTextBox() As TextBox
        Get
            Return _UserIDTextBox
        End Get
        Set(ByVal Value As TextBox)
            _UserIDTextBox = Value
        End Set
    End Property
    ''' <summary>
    ''' LoadType fills the grid during Load, before the form is visible. ActivateType waits for
    ''' Shown.
    ''' </summary>
    <Category("Norvinix"), DescriptionAttribute("Determines whether to populate table at OnLoad or on Activate "), DefaultValue(0)> _
   Public Property OnLoadType() As OnloadActionTypeOption
        Get
            Return _OnloadType
        End Get
        Set(ByVal Value As OnloadActionTypeOption)
            _OnloadType = Value
        End Set
    End Property
    <Category("Norvinix"), DescriptionAttribute("The DataGridView that must be present before the fill takes place"), DefaultValue(0)> _
    Public Property grdView() As DataGridView
        Get
            Return _grdView
        End Get
        Set(ByVal Value As DataGridView)
            _grdView = Value
        End Set
    End Property
    <Category("Norvinix"), DescriptionAttribute("SQL Statement that would be used to display value in the grid"), DefaultValue(0)> _
    Public Property SQL() As String
        Get
            Return _SQL
        End Get
        Set(ByVal Value As String)
            _SQL = Value
        End Set
    End Property
    <Category("Norvinix"), DescriptionAttribute("Determine whether the system would force the display to normal"), DefaultValue(0)> _
    Public Property ShowNormalDisplay() As Boolean
        Get
            Return _ShowNormalDisplay
        End Get
        Set(ByVal Value As Boolean)
            _ShowNormalDisplay = Value
        End Set
    End Property


#End Region
    Private Sub BaseForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Every key press restarts the count from AutoSwitchTime. The mouse handlers below do the
        ' same.
        CLVar.NumberReady = CLVar.AutoSwitchTime
        ' F1 does nothing unless a bookmark is set.
        If e.KeyCode = Keys.F1 AndAlso _BookmarkLink <> "" Then
            GeneralWebDisplay.TextObjectMenu = "Help"
            GeneralWebDisplay.Text = "Help( Please wait while...)"
            ' A blank or whitespace-only address gives a local path. For example, bookmark "Send"
            ' gives StartupPath\xhelp\index.htm#Send. Otherwise the address is joined with forward
            ' slashes.
            If Trim(CLVar.FTPLANAddress) = "" Then
                GeneralWebDisplay.WebAddress = Application.StartupPath & "\xhelp\index.htm#" & _BookmarkLink
            Else
                GeneralWebDisplay.WebAddress = CLVar.FTPLANAddress & "/xhelp/index.htm#" & _BookmarkLink
            End If
            GeneralWebDisplay.Show()
        End If
        ' The grid flag is set by property name through GenTool rather than by a typed call.
        If e.KeyCode = Keys.Escape Then CLVar.GenTool.SetObjectProp(Me._grdView, "CancelProcess", True, NorvinixFunctions.FindTypeOption.TextOption)
    End Sub

    Private Sub BaseForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both user TextBoxes are optional and are filled only when assigned.
        If _UserIDTextBox IsNot Nothing Then
            _UserIDTextBox.Text = CLVar.UserID.ToString
        End If
        If _UserFullNameTextBox IsNot Nothing Then
            _UserFullNameTextBox.Text = CLVar.StaffNameFull
        End If
        ' The ActivateType case is handled in BaseForm_Shown instead.
        If _OnloadType = OnloadActionTypeOption.LoadType Then JustDoIt()
    End Sub
    Private Sub JustDoIt()
        Try
            ' Without a grid there is nothing to fill.
            If _grdView Is Nothing Then Exit Sub
            ' Falls back to the grid's own CommandText property and stores it in _SQL, so later
            ' calls reuse that text. If both are empty, the fill is skipped.
            If _SQL = "" Then _SQL = CStr(CLVar.GenTool.GetObjectProp(_grdView, "CommandText", NorvinixFunctions.FindTypeOption.TextOption))
            If _SQL = "" Then Exit Sub
            CLVar.GenTool.CommandText = SQL
            Dim SerialNoRow As Boolean
            ' If AutoNumberFirstRows cannot be read, SerialNoRow stays False.
            Try
                SerialNoRow = CBool(CLVar.GenTool.GetObjectProp(_grdView, "AutoNumberFirstRows", NorvinixFunctions.FindTypeOption.TextOption))
            Catch ex As Exception
            End Try
            CLVar.GenTool.SerialNoRow = SerialNoRow
            ' This read has no inner guard. If it fails, the outer Catch reports the error through
            ' GrabError, tagged with the form's caption, and nothing is filled.
            FillHeader = CBool(CLVar.GenTool.GetObjectProp(grdView, "FillWithHeader", NorvinixFunctions.FindTypeOption.TextOption))
            ' Exactly one of three fill methods runs, chosen by the global fill type. Any other
            ' value fills nothing.
            If CLVar._FillGridType = CLVar.FillGridTypeOption.Normal Then
                CLVar.GenTool.FillGrid(_grdView, Nothing, FillHeader)
            ElseIf CLVar._FillGridType = CLVar.FillGridTypeOption.Extended Then
                CLVar.GenTool.FillGridBool(_grdView, Nothing, FillHeader)
            ElseIf CLVar._FillGridType = CLVar.FillGridTypeOption.Binding Then
                CLVar.GenTool.FillGridBind(_grdView, Nothing, FillHeader)
            End If
        Catch ex As Exception
            CLVar.GrabError(ex.Message, Me.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Holds the header flag from the most recent fill.
    ''' </summary>
    Private FillHeader As Boolean
    Private Sub BaseForm_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseHover
        CLVar.NumberReady = CLVar.AutoSwitchTime
    End Sub

    Private Sub BaseForm_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        CLVar.NumberReady = CLVar.AutoSwitchTime
    End Sub

    Private Sub BaseForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Only the first Shown event fills, and only when OnLoadType is ActivateType.
        If _OnloadType = OnloadActionTypeOption.ActivateType And JustOnce = False Then
            JustOnce = True
            JustDoIt()
        End If
        ' Applied after the fill, so it overrides whatever WindowState the designer set.
        If _ShowNormalDisplay = True Then Me.WindowState = FormWindowState.Normal
        Look4DatePicker(Me)
        ' The icon is shown only when the form has a maximize button.
        ShowIcon = MaximizeBox
    End Sub
    Private Sub Look4DatePicker(ByVal ctl As Control)
        Dim ctlName As Control = New System.Windows.Forms.Control
        Dim Initialize2CurrentDate As Boolean
        Dim tpDTP As NorvinixDatePicker
        For Each ctlName In ctl.Controls
            ' Only TextBoxes that have child controls are checked. A TextBox is never recursed
            ' into, while any other control with children is.
            If TypeOf ctlName Is TextBox Then
                If ctlName.HasChildren Then
                    ' If the property is missing or does not parse as a Boolean, it is treated as
                    ' False.
                    Try : Initialize2CurrentDate = Boolean.Parse(CStr(CLVar.GenTool.GetObjectProp(ctlName, "Initialize2CurrentDate", NorvinixFunctions.FindTypeOption.TextOption))) : Catch ex As Exception : Initialize2CurrentDate = False : End Try
                    If Initialize2CurrentDate Then
                        ' Any TextBox that reports Initialize2CurrentDate as True must be a
                        ' NorvinixDatePicker, or this cast throws.
                        tpDTP = CType(ctlName, NorvinixDatePicker)
                        ' Setting the property to False and then back to True makes its setter run
                        ' again with True, even though it already was True.
                        tpDTP.Initialize2CurrentDate = False
                        tpDTP.Initialize2CurrentDate = True
                    End If
                End If
            ElseIf ctlName.HasChildren Then
                Look4DatePicker(ctlName)
            End If
            ' Pumps the message loop for each control visited, so other events can run in the
            ' middle of the walk.
            Application.DoEvents()
        Next
    End Sub

End Class
