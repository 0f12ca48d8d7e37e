''' <summary>
''' Busy indicator: a PictureBox holding a label with LabelName. Start shows it while work runs and
''' hides it after; ShowEngine adds dots that keep moving while it is started.
''' </summary>
Public Class PleaseWait
    Inherits PictureBox
    Private lbl As New Label
    Private WithEvents Engine As New Timer
    Private _LabelName As String = ""
    Private _ShowEngine As Boolean
    Private _Start As Boolean
    Private Dots As Integer

    Sub New()
        MyBase.New()
        lbl.Dock = DockStyle.Fill
        lbl.TextAlign = ContentAlignment.MiddleCenter
        lbl.BackColor = Color.Transparent
        lbl.Text = LabelText()
        Engine.Interval = 300
        Me.Controls.Add(lbl)
    End Sub

    Private Function LabelText() As String
        Return IIf(_LabelName = "", "Please wait...", _LabelName) & New String("."c, Dots)
    End Function

    Public Property LabelName() As String
        Get
            Return _LabelName
        End Get
        Set(ByVal value As String)
            _LabelName = value
            lbl.Text = LabelText()
        End Set
    End Property
    Public Property LabelBackColor() As Color
        Get
            Return lbl.BackColor
        End Get
        Set(ByVal value As Color)
            lbl.BackColor = value
        End Set
    End Property
    Public Property LabelForeColor() As Color
        Get
            Return lbl.ForeColor
        End Get
        Set(ByVal value As Color)
            lbl.ForeColor = value
        End Set
    End Property
    Public Property Labelfont() As Font
        Get
            Return lbl.Font
        End Get
        Set(ByVal value As Font)
            lbl.Font = value
        End Set
    End Property
    Public Property ShowEngine() As Boolean
        Get
            Return _ShowEngine
        End Get
        Set(ByVal value As Boolean)
            _ShowEngine = value
            Engine.Enabled = _Start And value
        End Set
    End Property
    Public Property Start() As Boolean
        Get
            Return _Start
        End Get
        Set(ByVal value As Boolean)
            _Start = value
            Me.Visible = value
            Engine.Enabled = value And _ShowEngine
            Dots = 0
            lbl.Text = LabelText()
        End Set
    End Property

    Private Sub Engine_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Engine.Tick
        Dots = (Dots + 1) Mod 4
        lbl.Text = LabelText()
    End Sub
End Class
