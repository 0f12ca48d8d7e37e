''' <summary>
''' Lists reseller clients in a grid once the form is shown, and opens an announcement form for a
''' double-clicked client. Cells 1 and 2 hold UniqueCode and CompanyName if the grid keeps the
''' query's column order.
''' </summary>
Public Class MakeAnnoucement

    Dim MinDownload As Long = 0
    Dim MaxDownload As Long = 0
    Dim CoountDownload As Long = 0
    Private WithEvents CheckBoxGridData As New DataGridViewCheckBoxColumn
    ''' <summary>
    ''' Rows are sorted by company name, and the second column, UniqueCode, is hidden after loading.
    ''' </summary>
    Private SQLW As String = "Select sysID as SN,UniqueCode,CompanyName,Username,Credit,CompanyAddress,ContactPerson,Email,Mobile,Religion,Country from ResellerClients Order by CompanyName"
    Private Sub MakeAnnoucement_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        grd.CommandText = SQLW
        grd.FillGrid()
        ' Any error while hiding column 1 is ignored, so the grid stays shown as loaded.
        Try
            grd.Columns(1).Visible = False
        Catch ex As Exception

        End Try

    End Sub

    Private Sub grd_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grd.MouseDoubleClick
        Try
            If grd.RowCount = 0 Then Exit Sub
            ' Rows with an empty UniqueCode open nothing.
            If grd.Rows(grd.SelectedRow).Cells(1).Value = "" Then Exit Sub
            Dim getAnnoucement As New getsetannoucement
            ' Code and name are trimmed before being passed to the new form.
            getAnnoucement._UniqueCode = Trim(grd.Rows(grd.SelectedRow).Cells(1).Value)
            getAnnoucement.Cname = Trim(grd.Rows(grd.SelectedRow).Cells(2).Value)
            getAnnoucement.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub grd_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd.CellContentClick

    End Sub
End Class
