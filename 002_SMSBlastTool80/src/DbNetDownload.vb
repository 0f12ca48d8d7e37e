''' <summary>
''' Restores local database tables from a server copy, one table at a time, fetching rows in SysID
''' ranges through a SOAP link. The button handler confirms with the user, can open a backup dialog,
''' then starts GoDownloadContact on a new thread. The Shown handler must run first: it loads the
''' saved resume point into ValueSQL and fills xDBSQL with one select per table. Unless resuming,
''' GoDownloadContact clears local tables through PrepareDbRestore, asks the server for each table's
''' SysID range and downloads it in steps of dSpeed IDs. After each step it writes
''' config.DownLoadRange as "min=max=tableIndex" so a broken run can resume.
''' </summary>
Public Class DbNetDownload
    ''' <summary>
    ''' Resume point read from config.DownLoadRange in the form "min=max=tableIndex"; it is cleared
    ''' to empty when the user chooses a fresh restore.
    ''' </summary>
    Dim ValueSQL As String = ""
    ''' <summary>
    ''' Index of the first table to process; set from the resume point, so earlier tables are
    ''' skipped on resume.
    ''' </summary>
    Dim tblNumber As Short = 0
    Dim MaxContactID As Long = 0
    Dim MinContactID As Integer = 0
    Dim ContactCounter As Long = 0
    ''' <summary>
    ''' Local table names in order; the same index selects the matching entry in x2NetDB,
    ''' x2LocalCaption and xDBSQL.
    ''' </summary>
    Dim x2LocalDB() As String = CLVar.xLocalDB.Split(",")
    Dim x2NetDB() As String = CLVar.xLocalDB.Split(",")
    Dim x2LocalCaption() As String = CLVar.XDBCaption.Split(",")
    ''' <summary>
    ''' One select statement per table, filled in the Shown handler; GoDownloadContact adds the
    ''' SysID and uniqueCode filter to it for each batch.
    ''' </summary>
    Dim xDBSQL As ArrayList = New ArrayList
#Region "Public Properties"
    Private _ShowAlert As Boolean = True
    Public Property ShowAlert() As Boolean
        Get
            Return _ShowAlert
        End Get
        Set(ByVal value As Boolean)
            _ShowAlert = value
        End Set
    End Property
    Private _refreshOption As Boolean
    Public Property refreshOption() As Boolean
        Get
            Return _refreshOption
        End Get
        Set(ByVal value As Boolean)
            _refreshOption = value
        End Set
    End Property
    ''' <summary>
    ''' Batch width in SysID values, taken from txtDSpeed when the download starts.
    ''' </summary>
    Dim dSpeed As Integer = 80
#End Region
    Private Sub btnDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownload.Click
        ' Val returns 0 for empty or non-numeric text, so anything below 5 falls back to 80; for
        ' example "3" or "" both give 80.
        dSpeed = Val(txtDSpeed.Text)
        If dSpeed < 5 Then dSpeed = 80
        If MessageBox.Show("Are you sure you want to restore your database from DB NET Backup", "Choose either Yes Or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
        If MessageBox.Show("Please backup before restoring your database,do you want to backup now", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Dim btn As New BackupRestore
            btn.ShowDialog(Me)
        End If
        refreshOption = chkContinue.Checked
        ' The restore runs on its own thread, so the click handler returns as soon as the thread
        ' starts.
        Dim t1 As Threading.Thread = New Threading.Thread(New Threading.ThreadStart(AddressOf GoDownloadContact))
        t1.Start()
    End Sub
    Dim frmW As UPload_Signal_Window
    Public Sub GoDownloadContact()
        Try
            Dim SoapR As xsmsblast.mitatiasmsBlast = CLVar.GenTool.MakeSoapLink
            If SoapR Is Nothing Then Exit Sub
            frmW = New UPload_Signal_Window
            Dim xcnt2store As String = ""
            Dim found As Boolean = False
            Dim msg As String = ""
            CLVar.GenTool.CreateAuditHistory("DB Restoration window opened")
            If _ShowAlert Then frmW.Show()
            frmW.grd.RowCount = x2LocalDB.Length
            For iX As Integer = 0 To x2LocalDB.Length - 1
                frmW.grd.Rows(iX).Cells(0).Value = x2LocalDB(iX) & ":::Object"
            Next
            frmW.StopProcess = False 'initailising the value to prevent unwanted cancellation
            Dim TmpcntID As Long = 0
            'Organizing to start restore now
            If refreshOption Then
                If _ShowAlert AndAlso MessageBox.Show("Are you really sure you want to continue database restore from where you stopped", "Choose Either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                Else
                    PrepareDbRestore(frmW)
                    ValueSQL = ""
                End If
            Else
                PrepareDbRestore(frmW)
                ValueSQL = ""
            End If
            ' Only a saved resume point survives to here; index 0 is the restart ID, index 1 the
            ' maximum and index 2 the table index.
            If ValueSQL.Split("=").Length >= 2 Then
                Dim x3 As String() = ValueSQL.Split("=")
                MinContactID = Val(x3(0))
                MaxContactID = Val(x3(1))
                tblNumber = Val(x3(2))
                xcnt2store = MinContactID.ToString
            End If
            ' Starting at tblNumber lets a resumed run skip tables that were already finished.
            For iVx As Short = tblNumber To x2LocalDB.Length - 1
                ' The first query gets only the server's Max and Min SysID for this table, which
                ' sets the range the batch loop walks.
                xcnt2store = "Select Max(SysID),Min(SysID) from " & x2NetDB(iVx) & " where sysID>=" & TmpcntID & " AND uniqueCode=" & CLVar.GenTool.addbackslash(CLVar.UniqueCode, NorvinixFunctions.DBType.DBString, False) & "  AND cuniqueCode=" & CLVar.GenTool.addbackslash(CLVar.cUniqueCode, NorvinixFunctions.DBType.DBString, False)
                CLVar.GenTool.Docountering(frmW.Bar1, frmW.lblCaption, x2LocalDB.Length - 1, iVx, "Downloading... " & frmW.grd.Rows(iVx).Cells(0).Value.ToString & ":::")
                Dim dset As DataSet = SoapR.getDataSet(CLVar.UniqueCode, CLVar.GenTool.EncryptSQL(My.Computer.Name) & "|||" & xcnt2store, My.Computer.Name)
                ' A missing or empty result ends the whole restore with no message, and
                ' DownLoadRange keeps its last value.
                If Not dset Is Nothing AndAlso dset.Tables(0).Rows.Count > 0 Then
                    MaxContactID = Val(dset.Tables(0).Rows(0).Item(0)) 'this value should be gathered from server
                    MinContactID = Val(dset.Tables(0).Rows(0).Item(1))
                    'Now perform checking of user option
                    If refreshOption Then
                        If ValueSQL.Split("=").Length >= 2 AndAlso tblNumber = iVx Then
                            found = True
                        Else
                            found = False
                        End If
                    Else
                        found = False
                    End If
                    'loading ther default value from downloadvariable
                    If found Then
                        Dim x4() As String = ValueSQL.Split("=")
                        MinContactID = Val(x4(0))
                        MaxContactID = Val(x4(1))
                        ' The batch loop restarts at the saved ID itself, so the last saved upper
                        ' bound is requested again and is included.
                        TmpcntID = Val(x4(0))
                        tblNumber = Val(x4(2))
                    End If
                Else
                    Exit Sub
                End If
                ' Both zero means the server gave no range, so the table gets no batches and only
                ' its grid row is updated.
                If MinContactID = 0 AndAlso MaxContactID = 0 Then
                Else ''do this only for valid MinContact and MaxContact
                    ' Worked example with dSpeed 80, Min 1, Max 200 and TmpcntID 0: batches cover
                    ' 0-81, 82-161 and 162-241, and the loop stops once Min reaches 241.
                    Do While MinContactID <= MaxContactID
                        msg = TmpcntID.ToString & "=" & MaxContactID.ToString & "=" & iVx.ToString
                        ' The range is written before the batch is fetched, so if the retries fail
                        ' the next run resumes from this batch's start.
                        CLVar.GenTool.ExecuteSQL("Update config set DownLoadRange='" & msg & "'")
                        MinContactID = MinContactID + dSpeed

                        xcnt2store = xDBSQL(iVx) & " where sysID>=" & TmpcntID & " AND sysID<=" & MinContactID & " AND uniqueCode=" & CLVar.GenTool.addbackslash(CLVar.UniqueCode, NorvinixFunctions.DBType.DBString, False) & "  AND cuniqueCode=" & CLVar.GenTool.addbackslash(CLVar.cUniqueCode, NorvinixFunctions.DBType.DBString, False)
                        Dim success As Boolean = False
                        Dim Count001 As Short = 0
                        ' Up to 20 attempts; setting Count001 to 21 after a success ends the loop
                        ' before the next test.
                        Do While success = False AndAlso Count001 < 20
                            Count001 = Count001 + 1
                            If Not dset Is Nothing Then dset.Dispose()
                            frmW.lblCaption.Text = "Querying server,please wait..."
                            Application.DoEvents()
                            dset = SoapR.getDataSet(CLVar.UniqueCode, CLVar.GenTool.EncryptSQL(My.Computer.Name) & "|||" & xcnt2store, My.Computer.Name)
                            If Not dset Is Nothing Then
                                success = True
                                Count001 = 21
                                frmW.lblCaption.Text = "Download was successful,saving your data..."
                                Application.DoEvents()
                                ' Rows are saved into the local table with the same index, then
                                ' the loop moves on.
                                CLVar.GenTool.goSaveDatasetContent(dset, x2LocalDB(iVx), False, frmW.Bar2)
                            Else
                                If Count001 >= 20 Then
                                    If _ShowAlert Then MessageBox.Show("Internet connection failed,you can RESUME next time", "Internet timeout")
                                    Exit Sub
                                End If
                            End If
                            Application.DoEvents()
                        Loop
                        ' The last batch usually passes the maximum, so the display is capped at
                        ' "max / max".
                        frmW.grd.Rows(iVx).Cells(1).Value = IIf(MinContactID > MaxContactID, MaxContactID.ToString & " / " & MaxContactID.ToString, MinContactID.ToString & " / " & MaxContactID.ToString)
                        frmW.grd.Rows(iVx).Cells(2).Value = CLVar.GenTool.Getpercentage(MinContactID, MaxContactID) & "%"
                        CLVar.GenTool.Docountering(frmW.Bar1, frmW.lblCaption, MaxContactID, MinContactID, "Downloading... " & frmW.grd.Rows(iVx).Cells(0).Value.ToString & ":::")
                        Application.DoEvents()
                        ' Whether the user answers Yes or No, the run ends here; only Yes stores
                        ' the upper bound of the batch just saved as the resume point.
                        If frmW.StopProcess Then
                            If MessageBox.Show("Do you want to save the current downloaded data to be continued", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                                msg = MinContactID.ToString & "=" & MaxContactID.ToString & "=" & iVx.ToString
                                CLVar.GenTool.ExecuteSQL("Update config set DownLoadRange='" & msg & "'")
                                Exit Sub

                            Else
                                Exit Sub
                            End If
                        End If
                        msg = MinContactID.ToString & "=" & MaxContactID.ToString & "=" & iVx.ToString
                        CLVar.GenTool.ExecuteSQL("Update config set DownLoadRange='" & msg & "'")
                        ' The next batch starts one ID above the bound just saved, so batches do
                        ' not overlap in normal progress.
                        TmpcntID = MinContactID + 1
                    Loop
                    ' A stop request made during the last batch of a table: Yes moves on to the
                    ' next table and No ends the run.
                    If frmW.StopProcess Then
                        If MessageBox.Show("Do you want to save the current downloaded data to be continued", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                        Else
                            Exit Sub
                        End If
                    End If
                End If

30:
                frmW.grd.Rows(iVx).Cells(1).Value = IIf(MinContactID > MaxContactID, MaxContactID.ToString & " / " & MaxContactID.ToString, MinContactID.ToString & " / " & MaxContactID.ToString)
                frmW.grd.Rows(iVx).Cells(2).Value = CLVar.GenTool.Getpercentage(MinContactID, MaxContactID) & "%"
                CLVar.GenTool.Docountering(frmW.Bar1, frmW.lblCaption, MaxContactID, MinContactID, "Downloading... " & frmW.grd.Rows(iVx).Cells(0).Value.ToString & ":::")
                ' Resetting these values makes the next table's range query start from sysID>=0.
                MinContactID = 0
                MaxContactID = 0
                TmpcntID = 0
            Next
            ' Clearing the resume point stops the next opening of the form from offering to
            ' continue.
            CLVar.GenTool.ExecuteSQL("Update config set DownLoadRange=''")
            CLVar.GenTool.ExecuteSQL("Delete From uploadtable")
            If _ShowAlert Then MessageBox.Show("Database restore was  successful", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            ' Any exception ends the restore; DownLoadRange keeps whatever value was last written,
            ' so the run can still be resumed.
            CLVar.GrabError(ex.Message, "GoDoenloadContact")
            If _ShowAlert Then MessageBox.Show("Error Has Occured Please Try Again", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally

        End Try
    End Sub
    Dim CreateTriggerScript As String
    Dim DropTriggerScript As String
    Private Sub ContactDownload_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ' A value with at least one "=" counts as a resume point and makes the continue option
            ' visible and checked.
            ValueSQL = CLVar.GenTool.JustAValue("Select DownLoadRange from Config")
            If ValueSQL = "" OrElse ValueSQL.Split("=").Length <= 1 Then
            Else
                chkContinue.Visible = True
                chkContinue.Checked = True
            End If
            ' xDBSQL is filled by table index, and GoDownloadContact reads it by the same index,
            ' so this order must match x2NetDB.
            For iV As Short = 0 To x2NetDB.Length - 1
                xDBSQL.Add(CLVar.CslqinUse(iV))
            Next
        Catch ex As Exception
            CLVar.GrabError(ex.Message, Me.Text)
        End Try
    End Sub
    Private _valueSeperator As String = ";"
    ''' <summary>
    ''' Deletes every row from each local table from tblNumber onward. It is called before the
    ''' resume point is parsed, so tblNumber still holds its field value at that moment.
    ''' </summary>
    Private Sub PrepareDbRestore(Optional ByVal frm As UPload_Signal_Window = Nothing)
        CLVar.GenTool.Docountering(frmW.Bar1, frmW.lblCaption, x2LocalDB.Length - 1, tblNumber, "Database preparation has started,please wait::: ")
        Dim xSql As String = ""
        For iVD As Short = tblNumber To x2LocalDB.Length - 1
            xSql = "Delete From  " & x2LocalDB(iVD)
            CLVar.GenTool.ExecuteSQL(xSql)
            ' The percentage shows how far the clearing has got through the table list; for
            ' example, index 2 of tables 0 to 4 compares 2 with 4.
            If Not frm Is Nothing Then frm.lblCaption.Text = " Clearing DB Objects Please wait..." & CLVar.GenTool.Getpercentage(iVD, x2LocalDB.Length - 1) & "%"
            Application.DoEvents()
        Next
    End Sub
End Class
