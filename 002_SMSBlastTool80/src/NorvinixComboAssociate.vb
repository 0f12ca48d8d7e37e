Imports System.Drawing
Imports System.Windows.Forms
Imports System.ComponentModel
Public Class NorvinixComboAssociate
    Inherits SMS_Blast_Tool_8._0.NorvinixComboBox

    Private _AssociatedControl As Control = Nothing
    Private _ShowAssControl As Boolean = True

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.Font = New Font("Tahoma", 9)

        'Add any initialization after the InitializeComponent() call.

    End Sub

    <Category("Norvinix"), DefaultValue(CType(Nothing, Control)), Description("Control whose location is to be associated to this object")> _
    Public Property AssociatedControl() As Control
        Get
            Return _AssociatedControl
        End Get
        Set(ByVal Value As Control)
            ' Assigning does not move the control. It is placed on the next move, region change or
            ' resize of this box.
            _AssociatedControl = Value
        End Set
    End Property

    <Category("Norvinix"), DefaultValue(True), Description("Changes the visible effect of the associated control")> _
        Public Property ShowAssControl() As Boolean
        Get
            Return _ShowAssControl
        End Get
        Set(ByVal Value As Boolean)
            _ShowAssControl = Value
            ' Visibility is applied only to the control assigned at this moment. A control
            ' assigned later keeps its own visibility.
            If _AssociatedControl IsNot Nothing Then _AssociatedControl.Visible = Value
        End Set
    End Property

    Private Sub NorvinixComboAssociate_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
        ' Places the control flush against this box's right edge and level with its top. A box at
        ' (10, 5) that is 100 wide puts it at (110, 5). Both controls must share a parent for this
        ' to line up.
        If _AssociatedControl IsNot Nothing Then _AssociatedControl.Location = New Size(Me.Width + Me.Location.X, Me.Location.Y)
    End Sub

    Private Sub NorvinixComboAssociate_RegionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.RegionChanged
        If _AssociatedControl IsNot Nothing Then _AssociatedControl.Location = New Size(Me.Width + Me.Location.X, Me.Location.Y)
    End Sub

    Private Sub NorvinixComboAssociate_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If _AssociatedControl IsNot Nothing Then _AssociatedControl.Location = New Size(Me.Width + Me.Location.X, Me.Location.Y)
    End Sub

End Class
