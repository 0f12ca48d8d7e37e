' Shows an image scaled to fit the control, keeping its aspect ratio and centred, and outlines a
' rectangle on it that the user can drag with the mouse. MakeTransformation builds a matrix that
' maps image pixels to control pixels, plus its inverse. It is rebuilt whenever the image changes
' or the control is resized. OnPaint draws through the forward matrix. The mouse handlers use the
' inverse to turn mouse positions into image coordinates, so ThumbLocation and the drag state are
' all kept in image pixels.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

''' <summary>
''' Control that displays a viewfinder for a larger image.
''' </summary>
<DefaultProperty("MapImage"), DefaultEvent("ThumbScrollComplete")> Public Class MapViewFinder
    Inherits Control

    ''' <summary>
    ''' Raised on each mouse move during a drag that actually changes the thumb's position.
    ''' </summary>
    Public Event ThumbScroll()
    Public Event ThumbScrollComplete()

    <Category("Appearance"), Browsable(True)> Public Property MapImage() As Image
        Get
            Return m_MapImage
        End Get
        Set(ByVal value As Image)
            m_MapImage = value
            MakeTransformation()
        End Set
    End Property
    Private m_MapImage As Image
    ''' <summary>
    ''' Image location to display in the viewfinder.
    ''' </summary>
    <Category("Appearance"), Browsable(True)> Public Property ThumbLocation() As Rectangle
        Get
            Return m_ThumbLocation
        End Get
        Set(ByVal value As Rectangle)
            m_ThumbLocation = value
            ' The rectangle is in image pixel coordinates, not control coordinates, because it is
            ' drawn through m_Transformation.
            Invalidate()
        End Set
    End Property
    Private m_ThumbLocation As Rectangle
    ''' <summary>
    ''' Maps image pixels to control pixels; the inverse maps them back. Both stay Nothing until
    ''' MakeTransformation runs with an image and a positive control size.
    ''' </summary>
    Private m_Transformation As Matrix
    Private m_InverseTransformation As Matrix

    ''' <summary>
    ''' True only between a MouseDown inside the thumb and the next MouseUp. m_PrevX and m_PrevY
    ''' hold the last mouse position in image coordinates.
    ''' </summary>
    Private m_Dragging As Boolean
    Private m_PrevX As Integer
    Private m_PrevY As Integer

    ''' <summary>
    ''' Display the control.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal pe As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(pe)
        DrawControl(pe.Graphics)
    End Sub

    ''' <summary>
    ''' Draw the control.
    ''' </summary>
    Private Sub DrawControl(ByVal gr As Graphics)
        ' With no image, a blue X is drawn across the control instead.
        If m_MapImage Is Nothing Then
            gr.DrawLine(Pens.Blue, 0, 0, Me.Width, Me.Height)
            gr.DrawLine(Pens.Blue, 0, Me.Height, Me.Width, 0)
        Else
            gr.Transform = m_Transformation
            gr.InterpolationMode = Drawing2D.InterpolationMode.High
            gr.DrawImage(m_MapImage, 0, 0, m_MapImage.Width, m_MapImage.Height)

            If m_ThumbLocation.Width > 0 AndAlso m_ThumbLocation.Height > 0 Then
                Using thumb_pen As New Pen(Me.ForeColor)
                    gr.DrawRectangle(thumb_pen, m_ThumbLocation)
                End Using
            End If
        End If
    End Sub

    ''' <summary>
    ''' Initialize the control.
    ''' </summary>
    Private Sub MapViewFinder_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.HandleCreated
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or _
            ControlStyles.OptimizedDoubleBuffer Or _
            ControlStyles.ResizeRedraw, True)
        Me.UpdateStyles()
    End Sub

    ''' <summary>
    ''' Make a new transformation matrix.
    ''' </summary>
    Private Sub MapViewFinder_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        MakeTransformation()
    End Sub

    ''' <summary>
    ''' Make a new transformation matrix.
    ''' </summary>
    Private Sub MakeTransformation()
        If m_MapImage Is Nothing Then Return
        If Me.Width < 1 Then Return
        If Me.Height < 1 Then Return

        ' Width-1 and Height-1 keep the scaled image inside the last pixel row and column. For a
        ' 201x101 control and a 400x100 image, the ratios are 0.5 and 1, so scale is 0.5. That
        ' gives 200x50, with margins xm=0 and ym=25.
        Dim wid_ratio As Double = CDbl(Me.Width - 1) / CDbl(m_MapImage.Width)
        Dim hgt_ratio As Double = CDbl(Me.Height - 1) / CDbl(m_MapImage.Height)
        Dim scale As Double = Math.Min(wid_ratio, hgt_ratio)

        Dim wid As Double = m_MapImage.Width * scale
        Dim hgt As Double = m_MapImage.Height * scale

        Dim xm As Double = (Me.Width - 1 - wid) / 2.0
        Dim ym As Double = (Me.Height - 1 - hgt) / 2.0

        ' The matrix maps the source rectangle's upper-left, upper-right and lower-left corners to
        ' these three points, which defines the scale and offset.
        Dim corners(2) As PointF
        corners(0) = New PointF(xm, ym)
        corners(1) = New PointF(xm + wid, ym)
        corners(2) = New PointF(xm, ym + hgt)
        ' The old matrices are disposed before being replaced, since each holds a GDI+ resource.
        If m_Transformation IsNot Nothing Then m_Transformation.Dispose()
        If m_InverseTransformation IsNot Nothing Then m_InverseTransformation.Dispose()
        m_Transformation = New Matrix(m_MapImage.GetBounds(GraphicsUnit.Pixel), corners)
        m_InverseTransformation = m_Transformation.Clone
        m_InverseTransformation.Invert()

        Invalidate()
    End Sub

    ''' <summary>
    ''' Start a drag operation.
    ''' </summary>
    Private Sub MapViewFinder_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' A drag starts only if the press, converted to image coordinates, falls inside the thumb.
        If m_MapImage Is Nothing OrElse m_InverseTransformation Is Nothing Then Return

        Dim pts() As Point = {New Point(e.X, e.Y)}
        m_InverseTransformation.TransformPoints(pts)
        If Not m_ThumbLocation.Contains(pts(0)) Then Return

        m_Dragging = True
        m_PrevX = pts(0).X
        m_PrevY = pts(0).Y
    End Sub

    ''' <summary>
    ''' Drag the ThumbLocation rectangle.
    ''' </summary>
    Private Sub MapViewFinder_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If Not m_Dragging Then Return

        Dim pts() As Point = {New Point(e.X, e.Y)}
        m_InverseTransformation.TransformPoints(pts)

        ' The thumb moves by the mouse's change since the last event and is then clamped inside
        ' the image. With a 400-pixel-wide image and a 100-pixel-wide thumb, x is limited to 0
        ' through 299.
        Dim x As Integer = m_ThumbLocation.X + pts(0).X - m_PrevX
        Dim y As Integer = m_ThumbLocation.Y + pts(0).Y - m_PrevY
        m_PrevX = pts(0).X
        m_PrevY = pts(0).Y

        If x < 0 Then x = 0
        If y < 0 Then y = 0
        If x > m_MapImage.Width - m_ThumbLocation.Width - 1 Then _
            x = m_MapImage.Width - m_ThumbLocation.Width - 1
        If y > m_MapImage.Height - m_ThumbLocation.Height - 1 Then _
            y = m_MapImage.Height - m_ThumbLocation.Height - 1

        ' When clamping leaves the position unchanged, there is no repaint and no event.
        If (x = m_ThumbLocation.X) AndAlso (y = m_ThumbLocation.Y) Then Return

        m_ThumbLocation.X = x
        m_ThumbLocation.Y = y

        Invalidate()

        RaiseEvent ThumbScroll()
    End Sub

    ''' <summary>
    ''' Stop dragging.
    ''' </summary>
    Private Sub MapViewFinder_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' A release that did not begin a drag raises nothing.
        If Not m_Dragging Then Return
        m_Dragging = False

        RaiseEvent ThumbScrollComplete()
    End Sub
End Class
