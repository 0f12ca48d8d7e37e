''' <summary>
''' Lists scheduled messages saved within a date range by sending a query to a remote service and
''' binding the returned table to the grid. The grid is shared by the other handlers: they read the
''' selected row's cells by position, so those positions must follow the select's column order. From
''' that row, a message can be reopened in the scheduling form or deleted by TransCode from two
''' tables, one after the other. Every failed call is reported to the user as an internet timeout.
''' </summary>
Public Class frmfetchSchedule
    ''' <summary>
    ''' Built once when the form is created and shared by the fetch and delete handlers.
    ''' </summary>
    Dim xmBlast As xsmsblast.mitatiasmsBlast = GenTool.MakeSoapLink
    Private Sub btnExecute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExecute.Click
        Try
            MessageBox.Show("Please wait while your system connects to server to service your request,it might take time depends on the speed of your internet", "Continue")
            ' Both bounds are inclusive. The column order fixes the cell indexes used below: 1
            ' TransCode, 2 ScheduledDate, 3 ScheduledTime, 6 Message, 7 Mobile, 8 alphaTag.
            Dim sqlStr As String = "select sysID as SN,TransCode,sDate as ScheduledDate,sTime as ScheduledTime,DateSaved,TimeSaved,Message,Mobile,alphaTag,Status,expiryDate,MsgType,dateModified from schedules where DateSaved>=" & GenTool.addbackslash(FromDate.Text, NorvinixFunctions.DBType.DBString, False) & " AND DateSaved<=" & GenTool.addbackslash(ToDate.Text, NorvinixFunctions.DBType.DBString, False)
            Try
                Dim myDataSet As DataSet
                ' The query is sent after the machine name is passed through EncryptSQL and joined
                ' with "|||". A Nothing result counts as a timeout.
                myDataSet = xmBlast.getDataSet(UniqueCode, GenTool.EncryptSQL(My.Computer.Name) & "|||" & sqlStr, My.Computer.Name)
                If Not myDataSet Is Nothing Then
                    Try
                        ' Only the first table is bound. A binding error is swallowed, so the grid
                        ' keeps its previous contents.
                        grd.DataSource = myDataSet.Tables(0)
                    Catch ex As Exception

                    End Try
                Else : MessageBox.Show("Internet timeout,please connect to internet and try again", "Internet timeout")
                End If
            Catch ex As Exception
                MessageBox.Show("Internet timeout,please connect to internet and try again", "Internet timeout") : Exit Sub
            End Try
        Catch ex As Exception

        End Try
    End Sub

    Private Sub mnuexport2Excel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuexport2Excel.Click
        GenTool.ExportToExcel(grd, False)
    End Sub
    Private Sub ResendMsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResendMsg.Click
        ' An empty grid exits here, so reading SelectedRow below always has rows to read.
        If grd.RowCount = 0 Then Exit Sub
        Schedule_Message.txtmobile.Text = grd.Rows(grd.SelectedRow).Cells(7).Value
        Schedule_Message.txtmsg.Text = grd.Rows(grd.SelectedRow).Cells(6).Value
        ' The sender tag is also stored in the shared CLVar before it fills the name box.
        CLVar.SendersName = grd.Rows(grd.SelectedRow).Cells(8).Value
        Schedule_Message.txtName.Text = CLVar.SendersName
        ' The scheduling form opens inside the main MDI window.
        Schedule_Message.MdiParent = MoreVariables.frmGlobalSMSCenter
        Schedule_Message.Show()
        ' The date box takes today again when the form is first shown, so date and time are set after.
        Schedule_Message.schDate.Text = grd.Rows(grd.SelectedRow).Cells(2).Value
        Schedule_Message.schTime.Text = grd.Rows(grd.SelectedRow).Cells(3).Value
    End Sub

    Private Sub mnuDeleteMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDeleteMessage.Click
        If grd.RowCount = 0 Then Exit Sub
        ' Rows in schedulessystem are removed first, matched on the TransCode in cell 1.
        Dim Sqlstr As String = "Delete  from schedulessystem where TransCode=" & GenTool.addbackslash(CStr(grd.Rows(grd.SelectedRow).Cells(1).Value), NorvinixFunctions.DBType.DBString, False)
        Try
            Dim Ans As Boolean = xmBlast.SetDataLevel(UniqueCode, GenTool.EncryptSQL(My.Computer.Name) & "|||" & Sqlstr, My.Computer.Name)

            ' The schedules rows are deleted only after the first delete reports success. The grid
            ' is not refreshed afterwards.
            If Ans = True Then
                Sqlstr = "Delete  from schedules where TransCode=" & GenTool.addbackslash(CStr(grd.Rows(grd.SelectedRow).Cells(1).Value), NorvinixFunctions.DBType.DBString, False)
                Ans = xmBlast.SetDataLevel(UniqueCode, GenTool.EncryptSQL(My.Computer.Name) & "|||" & Sqlstr, My.Computer.Name)

                If Ans = True Then
                    MessageBox.Show("Record was deleted successfully", "Success")
                Else
                    MessageBox.Show("Internet timeout,please connect to internet and try again", "Internet timeout")
                End If
            Else
                MessageBox.Show("Internet timeout,please connect to internet and try again", "Internet timeout")
            End If
        Catch ex As Exception
            MessageBox.Show("Internet timeout,please connect to internet and try again", "Internet timeout")
        End Try
    End Sub
End Class
