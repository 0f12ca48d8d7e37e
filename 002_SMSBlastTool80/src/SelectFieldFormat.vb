''' <summary>
''' Lets the user hide columns of the DataGridView assigned to grdFormat before the form loads. On
''' load, each visible column's header becomes a checked item, and OK walks the visible columns in
''' the same order, setting each one's visibility from its checkbox.
''' </summary>
Public Class SelectFieldFormat
    Private _grdFormat As DataGridView
    Public Property grdFormat() As DataGridView
        Get
            Return _grdFormat
        End Get
        Set(ByVal value As DataGridView)
            _grdFormat = value
        End Set
    End Property

    Private Sub Select_Field_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With no grid assigned, the form closes at once and lists nothing.
        If _grdFormat Is Nothing Then Close() : Exit Sub
        Dim i, x As Int16
        ChkField.Items.Clear()
        x = 0
        For i = 0 To _grdFormat.ColumnCount - 1
            If _grdFormat.Columns(i).Visible Then
                ChkField.Items.Add(_grdFormat.Columns(i).HeaderText)
                ChkField.SetItemChecked(x, True)
                x += 1
            End If
        Next
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim str As String = ""
        Dim i, x As Int16
        Try
            ' Answering No leaves the form open and the grid unchanged.
            If MessageBox.Show("Do You Want To Continue", "Choose Either Yes Or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
            x = 0
            For i = 0 To _grdFormat.ColumnCount - 1
                If _grdFormat.Columns(i).Visible Then
                    ' The list index x advances only on visible columns, so it lines up with the
                    ' items added on load.
                    _grdFormat.Columns(i).Visible = ChkField.GetItemChecked(x)
                    x += 1
                End If
            Next
            Close()
        Catch ex As Exception
            MessageBox.Show("Error Occured, cannot continue", "Error!!!")
        End Try
    End Sub
End Class
