Imports System.Drawing.Drawing2D

Namespace NorvinixLineControl
Public Class CurvedLine
  Inherits LineBase

  Private curveTypeTemp As CurvedLineTypes
  Public Sub New()
    Me.CurveType = CurvedLineTypes.LowerRightQuarterCircle
  End Sub

  Public Property CurveType() As CurvedLineTypes
    Get
      Return Me.curveTypeTemp
    End Get
    Set(ByVal value As CurvedLineTypes)
      Me.curveTypeTemp = value
      Me.Invalidate()
    End Set
  End Property

  Protected Overrides Sub LineBase_Paint( _
      ByVal sender As System.Object, _
      ByVal e As System.Windows.Forms.PaintEventArgs)

    ' The ellipse box is twice the control's size, so one quarter of the ellipse spans the
    ' control.
    Dim curveWidth As Integer = Me.Width * 2
    Dim curveHeight As Integer = Me.Height * 2
    Dim rect As New Rectangle(0, 0, Me.Width * 2, Me.Height * 2)
    ' Shrinks by half the pen width so the stroke stays inside the control. For example, Width 50,
    ' Height 30 and Thickness 4 give a box of (2, 2, 96, 56).
    rect.Inflate(CInt((0 - Me.Thickness) / 2), CInt((0 - Me.Thickness) / 2))
    If Me.pen IsNot Nothing Then Me.pen.Dispose()
    Me.pen = New Pen(Me.ForeColor, Me.Thickness)
    If (Me.AntiAlias) Then
      e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
    End If
    Select Case Me.CurveType
      Case CurvedLineTypes.UpperLeftQuarterCircle
        e.Graphics.DrawArc(Me.pen, rect, 180, 90)
      Case CurvedLineTypes.UpperRightQuarterCircle
        ' Each offset moves the box so the quarter drawn by its angles lies inside the control.
        rect.Offset((0 - Me.Width), 0)
        e.Graphics.DrawArc(Me.pen, rect, 270, 90)
      Case CurvedLineTypes.LowerRightQuarterCircle
        rect.Offset(0, (0 - Me.Height))
        e.Graphics.DrawArc(Me.pen, rect, 90, 90)
      Case CurvedLineTypes.LowerLeftQuarterCircle
        rect.Offset((0 - Me.Width), (0 - Me.Height))
        e.Graphics.DrawArc(Me.pen, rect, 0, 90)
    End Select
  End Sub
End Class
End Namespace
