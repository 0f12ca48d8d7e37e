''' <summary>
''' Shows an image attachment; the caller puts the file path in Tag and the title in TitleName.
''' </summary>
Public Class FrmPhoto

    Private _TitleName As String = ""

    Public Property TitleName() As String
        Get
            Return _TitleName
        End Get
        Set(ByVal value As String)
            _TitleName = value
        End Set
    End Property

    Private Sub FrmPhoto_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.Text = _TitleName
        If Not IO.File.Exists(CStr(Me.Tag)) Then
            Me.Text = _TitleName & " (File not available)"
            Exit Sub
        End If
        PictureBox1.Load(CStr(Me.Tag))
    End Sub
End Class
