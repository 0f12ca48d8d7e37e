' Lists stored error records in a grid, filtered by date range and operator, and lets the user
' delete them or email their messages. The search handler builds a WHERE fragment and LoadSQL runs
' it and keeps it in GenWhere. Delete and report both reuse GenWhere, so they act on the last
' loaded filter. Until a search runs, GenWhere is empty and both act on every row.
Imports System.Net.Mail
Public Class ErrorViewer
    ''' <summary>
    ''' Holds the fragment from the last LoadSQL call, always starting with " AND" or empty.
    ''' </summary>
    Dim GenWhere As String = ""
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Dim w As String = ""
        ' Single quotes are doubled so the date text stays inside the SQL literal, and both bounds
        ' are inclusive.
        If chkDate.Checked Then w = w & " AND DateExposed>='" & DFrom.Text.Replace("'", "''") & "' AND DateExposed <='" & DTo.Text.Replace("'", "''") & "' "
        ' Val reads leading digits only, so "12abc" gives 12 and blank text gives 0.
        If chkUser.Checked Then w &= " AND errortable.OperatorID=" & Val(txtSelectedUserID.Text)
        LoadSQL(w)
    End Sub
    ''' <summary>
    ''' Each condition in w begins with AND, so it extends the join condition.
    ''' </summary>
    Private Sub LoadSQL(Optional ByVal w As String = "")
        Dim x As String = "select errortable.sysID as SN,ErrorMsg, DateExposed  as [Error Date],Host_Form as [Host Object],SystemName as [Active Machine],StaffNames as [Active User] from errortable,applicationusers where errortable.OperatorID=applicationusers.sysID " & w
        ' On the ODBC database types, the aliases use single quotes and the date is wrapped in
        ' concat.
        If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 OrElse CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Then
            x = "select errortable.sysID as SN,ErrorMsg, concat(DateExposed) as 'Error Date',Host_Form as 'Host Object',SystemName as 'Active Machine',StaffNames as 'Active User' from errortable,applicationusers where errortable.OperatorID=applicationusers.sysID " & w
        End If
        grd.CommandText = x : grd.FillGrid() : grd.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        ' Stored only after the grid is filled, so delete and report match what was shown.
        GenWhere = w
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MessageBox.Show("Are you sure you want to delete the records", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
        Else
            ' "1=1" lets the stored AND fragment attach, and an empty fragment deletes every row.
            ' The grid is not reloaded afterwards.
            CLVar.GenTool.ExecuteSQL("Delete from errortable where 1=1 " & GenWhere)
            MessageBox.Show("Record Deleted successfully", "Success", MessageBoxButtons.OK)
        End If
    End Sub

    Private Sub ErrorViewer_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        cboToNames.Refresh_SQL(False, "")
    End Sub

    Private Sub btnReportError_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReportError.Click
        If grd.RowCount = 0 Then
            MessageBox.Show("There is no error to report to the server", "Please make search")
        Else
            ' The SendSMSProcess window serves as a progress display. Its CancelStartedProcess
            ' flag is polled on each row.
            With New SendSMSProcess()
                Try
                    Dim msg As String = ""
                    .Text = "Extracting error please wait...."
                    Application.DoEvents()
                    .CancelStartedProcess = False : Dim X As Boolean
                    For rowIndex As Long = 0 To grd.RowCount - 1
                        ' Cell 1 is ErrorMsg and cell 0 is SN, per the SELECT column order.
                        msg &= grd.Rows(rowIndex).Cells(1).Value & vbCrLf
                        Application.DoEvents()
                        .Text = "Extracting record no: " & grd.Rows(rowIndex).Cells(0).Value
                        Application.DoEvents()
                        If .CancelStartedProcess Then
                            ' X is True when the user answers No, so the flag is reset and the
                            ' loop continues. Yes leaves without sending.
                            X = MessageBox.Show("Are you sure you want to cancel this process", "Choose either Yes or No", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No
                            If X = True Then
                                .CancelStartedProcess = False
                            Else
                                Exit Sub
                            End If
                        End If
                    Next
                    If msg = "" Then MessageBox.Show("No error report found during the process", "OK") : Exit Sub
                    X = CLVar.GentoolWebClient.fastSystemEmail("mail.errorreports.example", "errormailbox@errorreports.example", "YOUR_MAIL_PASSWORD", msg, "ErrorMsg from " & CLVar.UniqueCode, New MailAddress("errormailbox@errorreports.example"), New MailAddress("errormailbox@errorreports.example"))
                    If X Then
                        MessageBox.Show("Thanks, you have submitted your report to the server, we will look into it", "OK")
                        ' The rows are removed only after a successful send, using the same filter
                        ' that was loaded.
                        CLVar.GenTool.ExecuteSQL("Delete from errortable where 1=1 " & GenWhere)
                    Else
                        MessageBox.Show("Error, the system could not connect to the server", "Please check your internet")
                    End If
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

                Finally
                    ' Runs on every exit, including the Exit Sub paths, so the progress window is
                    ' always disposed.
                    .Dispose()
                End Try
            End With
        End If
    End Sub
End Class
