' Stands in for the Visual Basic Power Packs line and shape controls (Microsoft.VisualBasic.PowerPacks):
' a ShapeContainer control that draws its shapes with WinForms.

Public Class ShapeContainer
    Inherits Control
    Public ReadOnly Property Shapes As New List(Of Shape)

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each s In Shapes
            s.Draw(e.Graphics)
        Next
    End Sub
End Class

Public MustInherit Class Shape
    Public Property Name As String
    Public Property BorderColor As Color = SystemColors.WindowText
    Public Property BorderWidth As Integer = 1
    Public Property Cursor As Cursor
    Friend MustOverride Sub Draw(g As Graphics)
End Class

Public Class LineShape
    Inherits Shape
    Public Property X1 As Integer
    Public Property Y1 As Integer
    Public Property X2 As Integer
    Public Property Y2 As Integer

    Friend Overrides Sub Draw(g As Graphics)
        Using p As New Pen(BorderColor, BorderWidth)
            g.DrawLine(p, X1, Y1, X2, Y2)
        End Using
    End Sub
End Class

' BackStyle and FillStyle are Transparent by default, so as in Power Packs only the border is drawn
' and BackColor / FillColor are kept but not painted.
Public Class OvalShape
    Inherits Shape
    Public Property BackColor As Color
    Public Property FillColor As Color
    Public Property Location As Point
    Public Property Size As Size

    Friend Overrides Sub Draw(g As Graphics)
        Using p As New Pen(BorderColor, BorderWidth)
            g.DrawEllipse(p, New Rectangle(Location, Size - New Size(1, 1)))
        End Using
    End Sub
End Class
