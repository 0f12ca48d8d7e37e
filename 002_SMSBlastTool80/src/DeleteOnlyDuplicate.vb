' Lists the rows returned by the MobileSQL query in a grid, marks them for deletion and deletes
' the marked ones from addressbook. MobileSQL must be set before the form is shown, because the
' Shown handler runs it to fill the grid. The delete handler counts the checked rows into k, asks
' for confirmation, then deletes each row by the TransCode in cell 0 and writes one audit entry.
Imports SMS_Blast_Tool_8._0.CLVar
Public Class DeleteOnlyDuplicate
    Private _MobileSQL As String = ""
    Public Property MobileSQL() As String
        Get
            Return _MobileSQL
        End Get
        Set(ByVal value As String)
            _MobileSQL = value
        End Set
    End Property

    Private WithEvents GroupNameData As New DataGridViewCheckBoxColumn()
    ''' <summary>
    ''' Holds the number of checked rows from the last delete click, which the confirmation, audit
    ''' and success messages all use.
    ''' </summary>
    Private k As Short = 0
    Private Sub DeleteOnlyDuplicate_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown
        Try
            grd.CommandText = _MobileSQL
            grd.FillGrid()
            GroupNameData.Name = "DeleteChk"
            GroupNameData.HeaderText = "Delete?"
            grd.Columns.AddRange(New DataGridViewColumn() {GroupNameData})
            Dim i As Long
            ' Starting at 1 leaves the first row unchecked and every later row checked, so with
            ' four rows, rows 1 to 3 are marked and an unchanged click counts k = 3.
            For i = 1 To grd.RowCount - 1
                ' Cell 5 is the appended checkbox column only when the query returns five columns,
                ' and the string "True" is what Boolean.Parse later reads.
                grd.Rows(i).Cells(5).Value = "True"
            Next
            grd.Columns(0).ReadOnly = True
            grd.Columns(1).ReadOnly = True
            grd.Columns(2).ReadOnly = True
        Catch ex As Exception
            GrabError(ex.Message, Text)
            MessageBox.Show("Error occured please try again", "Error", MessageBoxButtons.OK)
        End Try
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            Dim MyChk As Boolean
            k = 0
            Dim i As Long
            For i = 0 To grd.RowCount - 1
                Try
                    ' An empty or non-Boolean value makes Parse throw, and that row counts as
                    ' unchecked.
                    MyChk = Boolean.Parse(grd.Rows(i).Cells(5).Value)
                Catch ex As Exception
                    MyChk = False
                End Try
                If MyChk = True Then
                    k += 1
                End If
            Next
            If k = 0 Then
                MessageBox.Show("You have not selected item you want to delete", "Select item(s)", MessageBoxButtons.OK)
                Exit Sub
            End If
            If MessageBox.Show("Are you sure you want to delete " & k.ToString & " Contact(s)", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                Exit Sub
            End If
            ' The checks are read again here rather than stored, so the deletes follow the same
            ' rule as the count.
            For i = 0 To grd.RowCount - 1
                Try
                    MyChk = Boolean.Parse(grd.Rows(i).Cells(5).Value)
                Catch ex As Exception
                    MyChk = False
                End Try
                If MyChk = True Then
                    ' Rows are deleted one statement at a time, so if a call throws partway, the
                    ' earlier deletes remain and the outer Catch skips the audit entry.
                    GenTool.ExecuteSQL("Delete  From addressbook where TransCode=" & GenTool.addbackslash(grd.Rows(i).Cells(0).Value, NorvinixFunctions.DBType.DBString, False))
                End If
            Next
            GenTool.CreateAuditHistory("Deleted " & k.ToString & " Duplicated name(s) from addressbook")
            MessageBox.Show(k.ToString & " Contact(s) has/have been deleted", "Success", MessageBoxButtons.OK)
        Catch ex As Exception
            GrabError(ex.Message, Text)
        End Try
    End Sub
End Class
