Partial Class X_Utilities

    ''' <summary>
    ''' A fresh upload queues every address group and then every contact in uploadtable, replacing
    ''' what was queued before; otherwise the rows already queued are sent. goUploadData then sends
    ''' the queue.
    ''' </summary>
    Private Sub ProcessPrepare(ByVal fresh As Boolean)
        If fresh Then
            CLVar.GenTool.ExecuteSQL("Delete from uploadtable")
            For Each TableName As String In New String() {"addressgroup", "addressbook"}
                Dim ds As DataSet = CLVar.GenTool.DataSetData("Select TransCode from " & TableName)
                If ds IsNot Nothing Then
                    For Each dr As DataRow In ds.Tables(0).Rows
                        CLVar.GenTool.SaveInTempTable(TableName, 1, dr(0).ToString, "")
                        Application.DoEvents()
                    Next
                End If
            Next
        End If
        CLVar.GenTool.goUploadData()
    End Sub
End Class
