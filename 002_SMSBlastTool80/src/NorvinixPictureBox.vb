' A PictureBox subclass that lets the user pick an image file from disk, shows a centred prompt
' label while it is empty, and mirrors the chosen file name into an optional linked control.
' LoadPicture is reached from a double-click or the context menu. It loads the image, hides the
' label and writes the name to the display control. Before that write it sets CLVar.PicFromFile,
' so the TextChanged or Validated handler that follows skips reloading. When the display control's
' text changes any other way, those handlers load CLVar.ImagePath joined with that text. Hover and
' leave handlers swap images and messages, and the Resize and Invalidated handlers keep the
' label's size and visibility in step with the control.
Imports System.IO
Imports System.Drawing.Imaging
Imports System.ComponentModel
Public Class NorvinixPictureBox
    Inherits PictureBox
    ''' <summary>
    ''' Child label that covers the whole control and carries the prompt text; because it sits on
    ''' top, its mouse events are wired to the same handlers as the control's own.
    ''' </summary>
    Private WithEvents lbl As New Label
    Private LoadPicStart As Boolean = False
    ''' <summary>
    ''' Builds the prompt label with the same text, font and colour as the matching field defaults,
    ''' sizes it to the control's current size and adds it as a child so it overlays the image area.
    ''' </summary>
    Sub New()
        MyBase.New()
        InitializeComponent()
        lbl.Text = "Double Click To Insert Photograph"
        lbl.Font = New Font("Tahoma", 15, FontStyle.Bold, GraphicsUnit.Point)
        lbl.Size = New Size(Me.Size)
        lbl.ForeColor = Color.Maroon
        lbl.TextAlign = ContentAlignment.MiddleCenter
        Me.SizeMode = PictureBoxSizeMode.StretchImage
        Me.Controls.Add(lbl)
        Me.ContextMenuStrip = PopupClick
        Me.ToolTip1 = Me.ToolTip1
    End Sub

    ''' <summary>
    ''' Selects behaviour: PictureType enables the prompt label, file loading on double-click and
    ''' label resizing; OrdinaryType keeps the label hidden and ignores double-clicks.
    ''' </summary>
    Enum PicType
        PictureType = 0
        OrdinaryType = 1
    End Enum

    Private Hasbeenhere As Integer = 0
    Private _NorvinixImage As Image
    Private _DoubleClickFalseClickTrue As Boolean
    Private _LabelCaption As String = "Double Click To Insert Photograph"
    Private _lblForeColor As Color = Color.Maroon
    Private _lblfont As Font = New Font("Tahoma", 15, FontStyle.Bold, GraphicsUnit.Point)
    Private _StopAutoSize As Boolean = False
    Private _ToolTipText As String = "Double click to insert picture Or Right click to select insert picture"
    Private _filename As String = ""
    Private _firstPicture As Control
    Private _SecondPicture As Control
    ''' <summary>
    ''' Declared WithEvents so that the TextChanged and Validated handlers below follow whichever
    ''' control is assigned to displayFileName.
    ''' </summary>
    WithEvents _displayFileName As Control
    Private _FileFullPath As Boolean = False
    Private _HoverImage As Image
    Private _LeaveImage As Image
    Private _HoverMessage As String = ""
    Private _HoverMessageLeave As String = ""
    Private _HoverControl As Control = Nothing
    Private _PictureTypeOption As PicType

    ''' <summary>
    ''' Context menu entry that opens the same file dialog as a double-click, whatever
    ''' PictureTypeOption is set to.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        LoadPicture()
    End Sub

    ''' <summary>
    ''' Context menu entry that, after a Yes confirmation, returns this control and both linked
    ''' picture boxes to an empty white state and forgets the stored file name.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        If MessageBox.Show(Me, "Are you sure you want to clear this image", _
        "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = _
        Windows.Forms.DialogResult.Yes Then

            ' Any exception ends the reset silently, so the steps after the failing one are left
            ' undone.
            Try

                Me.Image = Nothing
                lbl.Visible = True
                lbl.Font = _lblfont

                Me.BackColor = Drawing.Color.White

                If TypeOf _firstPicture Is PictureBox Then
                    Dim picture1 As New PictureBox
                    ' A linked control that is not a PictureBox is skipped, so the steps after it
                    ' still run.
                    picture1 = CType(_firstPicture, PictureBox)
                    picture1.Image = Nothing
                    picture1.BackColor = Drawing.Color.White
                End If

                If TypeOf _SecondPicture Is PictureBox Then
                    Dim picture2 As New PictureBox
                    picture2 = CType(_SecondPicture, PictureBox)
                    picture2.Image = Nothing
                    picture2.BackColor = Drawing.Color.White
                End If

                Me.BorderStyle = BorderStyle.FixedSingle

                ' Clearing the text raises TextChanged on the display control, which runs the
                ' handler further down.
                If (Not _displayFileName Is Nothing) Then
                    _displayFileName.Text = ""
                End If

                _filename = ""
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub NorvinixPictureBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click

    End Sub

    <Category("Norvinix"), _
    Description("Determine the type of picture in use"), _
DefaultValue(0)> _
    Public Property PictureTypeOption() As PicType
        Get
            Return _PictureTypeOption
        End Get
        Set(ByVal Value As PicType)
            ' Only OrdinaryType hides the label here; switching back to PictureType leaves it
            ' hidden until the next Invalidated event recomputes its visibility.
            _PictureTypeOption = Value
            If Value = PicType.OrdinaryType Then
                lbl.Visible = False
            End If
        End Set
    End Property

    <Category("Norvinix"), _
    Description("Select Leave Image"), _
DefaultValue(0)> _
    Public Property LeaveImage() As Image
        Get
            Return _LeaveImage
        End Get
        Set(ByVal value As Image)
            _LeaveImage = value
        End Set
    End Property

    <Category("Norvinix"), _
    Description("Select Hover Image"), _
DefaultValue(0)> _
    Public Property HoverImage() As Image
        Get
            Return _HoverImage
        End Get
        Set(ByVal value As Image)
            _HoverImage = value
        End Set
    End Property

    <Category("Norvinix"), _
Description("Specify Hover Control in which hover message will be displayed on"), _
DefaultValue(0)> _
    Public Property HoverControl() As Control
        Get
            Return _HoverControl
        End Get
        Set(ByVal value As Control)
            _HoverControl = value
            ' Captures the hover control's current text as the leave message, so leaving the
            ' picture restores what it showed before; setting HoverMessageLeave afterwards
            ' overrides it.
            If _HoverControl IsNot Nothing Then
                _HoverMessageLeave = value.Text
            End If
        End Set
    End Property
    <Category("Norvinix"), _
 Description("Specify Hover Message"), _
 DefaultValue(0)> _
    Public Property HoverMessageLeave() As String
        Get
            Return _HoverMessageLeave
        End Get
        Set(ByVal value As String)
            _HoverMessageLeave = value
        End Set
    End Property

    <Category("Norvinix"), _
    Description("Specify Hover Message"), _
DefaultValue(0)> _
    Public Property HoverMessage() As String
        Get
            Return _HoverMessage
        End Get
        Set(ByVal value As String)
            _HoverMessage = value
        End Set
    End Property

    <Category("Norvinix"), _
    Description("Determine whether to return file full path or just file name")> _
    Public Property FileFullPath() As Boolean
        Get
            Return _FileFullPath
        End Get
        Set(ByVal value As Boolean)
            _FileFullPath = value
        End Set
    End Property

    <Category("Norvinix"), _
    Description("Display file name on the control as soon as image is loaded on it")> _
       Public Property displayFileName() As Control
        Get
            Return _displayFileName
        End Get
        Set(ByVal value As Control)
            _displayFileName = value
        End Set
    End Property

    <Category("Norvinix"), _
    Description("Smiliar control where same image will be sent to")> _
    Public Property secondpicture() As Control
        Get
            Return _SecondPicture
        End Get
        Set(ByVal value As Control)
            _SecondPicture = value
        End Set
    End Property


    <Category("Norvinix"), _
    Description("Smiliar control where same image will be sent to")> _
    Public Property firstpicture() As Control
        Get
            Return _firstPicture
        End Get
        Set(ByVal value As Control)
            _firstPicture = value
        End Set
    End Property
    <Category("Norvinix"), _
    Description("File path of image")> _
    Public ReadOnly Property filename() As String
        Get
            ' Holds the full path from the last dialog selection whatever FileFullPath says, and
            ' is emptied by the clear menu entry.
            Return _filename
        End Get
    End Property

    <Category("Norvinix"), _
 Description("Set for tool tip text")> _
    Public Property ToolTipText() As String
        Get
            Return _ToolTipText
        End Get
        Set(ByVal value As String)
            _ToolTipText = value
        End Set
    End Property
    <Category("Norvinix"), _
    Description("Set for resizing the control")> _
    Public Property StopAutoSize() As Boolean
        Get
            Return _StopAutoSize
        End Get
        Set(ByVal value As Boolean)
            _StopAutoSize = value
        End Set
    End Property

    <Category("Norvinix"), _
    Description("Lable fore color")> _
        Public Property lblForeColor() As Color
        Get
            Return _lblForeColor
        End Get
        Set(ByVal value As Color)
            _lblForeColor = value
        End Set
    End Property

    <Category("Norvinix"), _
   Description("Lable font property")> _
        Public Property lblfont() As Font
        Get
            Return _lblfont
        End Get
        Set(ByVal value As Font)
            _lblfont = value
            ' Resizes and recentres the label at once, so a new font shows without waiting for a
            ' Resize.
            lbl.Font = value
            lbl.Size = New Size(Me.Size)
            lbl.TextAlign = ContentAlignment.MiddleCenter
        End Set
    End Property

    <Category("Norvinix"), _
   Description("Label Caption")> _
        Public Property LabelCaption() As String
        Get
            Return _LabelCaption
        End Get
        Set(ByVal value As String)
            _LabelCaption = value
            lbl.Text = value
        End Set
    End Property

    <Category("Norvinix"), _
        Description("Choose between click and double click")> _
        Public Property DoubleClickFalseClickTrue() As Boolean
        Get
            Return _DoubleClickFalseClickTrue
        End Get
        Set(ByVal value As Boolean)
            _DoubleClickFalseClickTrue = value
        End Set
    End Property

    <Category("Norvinix"), _
    Description("Alternative Image")> _
    Public Property NorvinixImage() As Image
        Get
            Return _NorvinixImage
        End Get
        Set(ByVal value As Image)
            ' Also assigns the displayed Image so the value shows immediately; later loads or
            ' hovers change Image without touching this field.
            _NorvinixImage = value
            Image = value
        End Set
    End Property

    ''' <summary>
    ''' Runs on every repaint request, including the one raised when Image changes, so the label is
    ''' shown only while a PictureType control has no image.
    ''' </summary>
    Private Sub NorvinixPictureBox_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles Me.Invalidated
        If _PictureTypeOption = PicType.PictureType Then
            If Me.Image IsNot Nothing Then
                lbl.Visible = False
            Else
                lbl.Visible = True
            End If

        Else
            lbl.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Also bound to the label's double-click, since the label covers the control; loading happens
    ''' only for PictureType with DoubleClickFalseClickTrue left False.
    ''' </summary>
    Private Sub NorvinixPictureBox_MouseDoubleClick(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDoubleClick, lbl.MouseDoubleClick
        If _PictureTypeOption = PicType.PictureType Then
            If _DoubleClickFalseClickTrue = False Then
                LoadPicture()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Overwrites Image with HoverImage, so a picture loaded from a file stays replaced unless a
    ''' LeaveImage puts something else back; an empty HoverMessage leaves the hover control's text
    ''' alone.
    ''' </summary>
    Private Sub NorvinixPictureBox_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseHover, lbl.MouseHover
        If _HoverImage IsNot Nothing Then
            Me.Image = _HoverImage
        End If

        If _HoverControl IsNot Nothing AndAlso _HoverMessage <> "" Then
            _HoverControl.Text = _HoverMessage
        End If
    End Sub
    Private Sub NorvinixPictureBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave, lbl.MouseLeave
        If _LeaveImage IsNot Nothing Then
            Me.Image = _LeaveImage
        End If

        If _HoverControl IsNot Nothing AndAlso _HoverMessageLeave <> "" Then
            _HoverControl.Text = _HoverMessageLeave
        End If
    End Sub
    ''' <summary>
    ''' Keeps the label the same size as the control; only PictureType controls adjust it.
    ''' </summary>
    Private Sub NorvinixPictureBox_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If _PictureTypeOption = PicType.PictureType Then
            If _StopAutoSize = True Then
                ' Font size in points scales with height: a 150-pixel-high control with a
                ' FontHeight of 15 gives 150 / 15 + 2 = 12 points of bold Tahoma, ignoring
                ' lblfont.
                lbl.Font = New Font("Tahoma", (Me.Height / Me.FontHeight) + 2, FontStyle.Bold, GraphicsUnit.Point)
                lbl.Size = New Size(Me.Size)
            Else
                ' Without StopAutoSize the label returns to the configured font and colour, and
                ' this is the place where lblForeColor is applied.
                lbl.Font = _lblfont
                lbl.Size = New Size(Me.Size)
                lbl.ForeColor = _lblForeColor
                lbl.TextAlign = ContentAlignment.MiddleCenter
            End If

        End If
    End Sub

    ''' <summary>
    ''' Shows an open dialog, loads the chosen file into this control and reports its name to the
    ''' display control; if the image cannot be loaded, the flag is reset and a message is shown
    ''' instead.
    ''' </summary>
    Private Sub LoadPicture()
        Try
            Dim FilePath As String
            Dim FileDialog As OpenFileDialog = New OpenFileDialog
            FileDialog.Title = "Select Photograph"
            FileDialog.Filter = "All Pictures(*.BMP;*.JPG;*.GIF;*.PNG)|*.BMP;*.JPG;*.GIF;*.PNG|All Files(*.*)|*.*"
            FileDialog.ShowDialog()
            ' A cancelled dialog leaves FileName empty, so nothing changes.
            If FileDialog.FileName = "" Then
                Exit Sub
            End If
            If FileDialog.CheckFileExists = True Then
                ' Set before the display text is written so the TextChanged handler it triggers
                ' knows the image is already loaded and skips reloading it.
                CLVar.PicFromFile = True
                Hasbeenhere = 0
                Dim newImage As Drawing.Image = Drawing.Image.FromFile(FileDialog.FileName)
                Me.Image = newImage
                lbl.Visible = False
                Me.BackColor = Color.White
                Me.BorderStyle = BorderStyle.Fixed3D
            Else
                lbl.Visible = True
                Me.BorderStyle = BorderStyle.FixedSingle
            End If

            FilePath = FileDialog.FileName
            If _FileFullPath = False Then
                ' Keeps only the part after the last backslash: "C:\pics\a.jpg" gives "a.jpg"; for
                ' a name without a backslash LastIndexOf returns -1, so Substring(0) returns it
                ' whole.
                FilePath = FilePath.Substring(FilePath.LastIndexOf("\") + 1)
            End If

            If Not _displayFileName Is Nothing AndAlso _displayFileName.Text <> FilePath Then
                _displayFileName.Text = FilePath
            Else
                ' When no display control is set or its text already matches, no TextChanged fires
                ' to consume the flag, so it is cleared here.
                CLVar.PicFromFile = False
            End If
            _filename = FileDialog.FileName

        Catch ex As Exception
            CLVar.PicFromFile = False
            MsgBox("Invalid Picture", MsgBoxStyle.Information, "Choose another picture")
        End Try
    End Sub

    ''' <summary>
    ''' Loads the image named by text typed or bound into the display control, unless
    ''' CLVar.dbpicture is set; the first text change after LoadPicture only consumes the
    ''' PicFromFile flag.
    ''' </summary>
    Private Sub _displayFileName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _displayFileName.TextChanged
        Try
            Dim FilePath As String
            If Not CLVar.dbpicture Then
                If CLVar.PicFromFile = True Then
                    CLVar.PicFromFile = False
                Else
                    ' The text is appended to CLVar.ImagePath with no separator added, so
                    ' ImagePath must end in one for "a.jpg" to name a file inside that folder; a
                    ' missing file or a failed load leaves the control empty.
                    FilePath = CLVar.ImagePath & _displayFileName.Text
                    If Not File.Exists(FilePath) Then
                        Image = Nothing
                    Else
                        Dim newImage As Drawing.Image = Drawing.Image.FromFile(FilePath)
                        Image = newImage
                    End If
                End If
            End If


        Catch ex As Exception
            Image = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Repeats the TextChanged logic after the display control passes validation, guarded by
    ''' CLVar.dbHandleState instead of dbpicture; whichever of the two handlers runs first after
    ''' LoadPicture consumes the PicFromFile flag.
    ''' </summary>
    Private Sub _displayFileName_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles _displayFileName.Validated
        Try

            Dim FilePath As String
            If Not CLVar.dbHandleState Then
                If CLVar.PicFromFile = True Then
                    CLVar.PicFromFile = False
                Else
                    FilePath = CLVar.ImagePath & _displayFileName.Text
                    If Not File.Exists(FilePath) Then
                        Image = Nothing
                    Else
                        Dim newImage As Drawing.Image = Drawing.Image.FromFile(FilePath)
                        Image = newImage
                    End If
                End If
            End If

        Catch ex As Exception
            Image = Nothing
        End Try
    End Sub
End Class
