''' <summary>
''' Builds a list of file paths and, on OK, joins them into AttachmentFiles separated by "//;;;//"
''' before closing. Load resets AttachmentFiles, so it stays empty unless OK is pressed. The picker
''' may return several ";"-separated paths, and duplicates are skipped.
''' </summary>
Public Class FileAttachment
    Friend AttachmentFiles As String = ""

    Private Sub FileAttachment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AttachmentFiles = ""
    End Sub

    Private Sub btnAddFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddFile.Click


        Dim szFileName As String = CLVar.GenTool.getAnyFile("*.*|*.*", False, True)

        If szFileName = "" Then Exit Sub
        ' A result such as "a.txt;b.txt" becomes two entries.
        For Each szPart As String In szFileName.Split(";")
            If Not lstFile.Items.Contains(szPart) Then lstFile.Items.Add(szPart)
        Next


    End Sub

    Private Sub lstFile_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstFile.MouseDoubleClick


        Try
            If MessageBox.Show("Are you sure you want to remove current itme", "Choose either Yes or No", MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub
            ' With no selection, SelectedIndex is -1, so RemoveAt throws and the empty Catch
            ' leaves the list unchanged.
            lstFile.Items.RemoveAt(lstFile.SelectedIndex)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        AttachmentFiles = ""

        For ctr As Long = 0 To lstFile.Items.Count - 1
            ' Only the last item gets no separator, so three files give "a//;;;//b//;;;//c", and
            ' an empty list leaves "".
            If ctr = lstFile.Items.Count - 1 Then
                AttachmentFiles &= lstFile.Items(ctr)

            Else
                AttachmentFiles = AttachmentFiles & lstFile.Items(ctr) & "//;;;//"
            End If
        Next

        Me.Close()

    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        If MessageBox.Show("Are you sure you want to clear the record(s)", "Choose either Yes or No", MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub
        lstFile.Items.Clear()
    End Sub
End Class
