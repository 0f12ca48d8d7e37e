''' <summary>
''' Lets the user pick an opaque colour with red, green and blue scroll bars. Any scroll or value
''' change of a bar runs ShowSample, which paints the sample box, stores the colour and raises
''' ColorChanged. The property setters only move the bars, so they reach the same path.
''' </summary>
Public Class RGBColorSelector

    Delegate Sub ColorChangedEventHandler() 'Declare a delegate that defines a handler procedure for when the color is changed.
    Event ColorChanged As ColorChangedEventHandler

    Private _ResultingBackColor As Color
    Public Property ResultingBackColor() As Color
        Get
            Return _ResultingBackColor
        End Get
        Set(ByVal Value As Color)
            ' This moves the sliders to the colour, refreshes the preview and raises ColorChanged.
            _ResultingBackColor = Value
            ' Each bar change fires ValueChanged, so ColorChanged can be raised for partly updated
            ' colours, and the alpha given is replaced by 255: for example, (128,10,20,30) ends as
            ' (255,10,20,30).
            hbarRed.Value = Value.R
            hbarGreen.Value = Value.G
            hbarBlue.Value = Value.B
            ShowSample()
        End Set
    End Property

    Private Sub hbarColor_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hbarRed.Scroll, hbarBlue.Scroll, hbarGreen.Scroll
        ShowSample()
    End Sub

    Private Sub hbarColor_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles hbarRed.ValueChanged, hbarGreen.ValueChanged, hbarBlue.ValueChanged
        ShowSample()
    End Sub

    Private Sub ShowSample()
        ' FromArgb throws if any bar value is outside 0–255.
        picSample.BackColor = Color.FromArgb(255, hbarRed.Value, hbarGreen.Value, hbarBlue.Value)
        _ResultingBackColor = picSample.BackColor
        RaiseEvent ColorChanged()
    End Sub

    Public Property R() As Byte
        Get
            Return CByte(hbarRed.Value)
        End Get
        Set(ByVal Value As Byte)
            ' This raises ColorChanged through ValueChanged only when the bar's value actually
            ' changes.
            hbarRed.Value = Value
        End Set
    End Property

    Public Property G() As Byte
        Get
            Return CByte(hbarGreen.Value)
        End Get
        Set(ByVal Value As Byte)
            hbarGreen.Value = Value
        End Set
    End Property

    Public Property B() As Byte
        Get
            Return CByte(hbarBlue.Value)
        End Get
        Set(ByVal Value As Byte)
            hbarBlue.Value = Value
        End Set
    End Property

End Class
