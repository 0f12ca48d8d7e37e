Namespace NorvinixLineControl
Public Enum CurvedLineTypes
  UpperLeftQuarterCircle
  UpperRightQuarterCircle
  LowerRightQuarterCircle
  LowerLeftQuarterCircle
End Enum

''' <summary>
''' Base of the line controls: a transparent control whose subclass draws itself in LineBase_Paint
''' with pen, ForeColor, Thickness and AntiAlias.
''' </summary>
Public MustInherit Class LineBase
  Inherits Control

  Protected pen As Pen
  Private thicknessTemp As Integer = 1
  Private antiAliasTemp As Boolean

  Public Sub New()
    Me.SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw, True)
    Me.BackColor = Color.Transparent
    AddHandler Me.Paint, AddressOf LineBase_Paint
  End Sub

  Public Property Thickness() As Integer
    Get
      Return Me.thicknessTemp
    End Get
    Set(ByVal value As Integer)
      Me.thicknessTemp = value
      Me.Invalidate()
    End Set
  End Property

  Public Property AntiAlias() As Boolean
    Get
      Return Me.antiAliasTemp
    End Get
    Set(ByVal value As Boolean)
      Me.antiAliasTemp = value
      Me.Invalidate()
    End Set
  End Property

  Protected MustOverride Sub LineBase_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
End Class
End Namespace
