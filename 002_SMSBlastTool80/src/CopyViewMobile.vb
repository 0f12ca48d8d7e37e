' Form that, once shown, fills its grid from the SQL text held in ShowSQL, and disposes itself
' when Escape is pressed.
Imports System.Windows.Forms
Public Class CopyViewMobile

    Friend ShowSQL As String = ""
    Private Sub CopyViewMobile_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If
    End Sub

    Private Sub CopyViewMobile_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' ShowSQL is read only here, so it must be assigned before the form is shown; changing it
        ' afterwards does not refill the grid.
        Me.grd.CommandText = ShowSQL

        Me.grd.FillGrid()

    End Sub
End Class
