Imports System.Data.OleDb
''' <summary>
''' Migrates a user's data into the current database from an earlier installation, either from the
''' server or from an old Access file. The upload button checks the account against a remote
''' service, then fetches its record and, when the record has enough fields, opens a WebRegistration
''' dialog filled with them. The data conversion button finds an old .mdb file in a folder the user
''' picks and hands it to beginExtraction. That routine reads three tables from the file, writes
''' them into the current database in one transaction, then links address book rows to their groups.
''' Both buttons first check conversionStatus in config, which beginExtraction sets to 1 when its
''' inserts commit.
''' </summary>
Public Class VersionConverter

    ''' <summary>
    ''' Makes two requests in order: an account check, then a record fetch. The second request runs
    ''' only if the first reply's second "++++" part is "success".
    ''' </summary>
    Private Sub btnUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpload.Click
        Try

            Dim unoverIsChecked As String, x() As String
            Dim netRec As String, Domain As String
            Dim sqlIsVers As String = "select conversionStatus from config where conversionStatus=1"
            ' When a finished conversion is already recorded, the user may still go on. Answering
            ' Yes disables the button for later clicks, but this run continues.
            If GenTool.HasRows(sqlIsVers) Then
                If MessageBox.Show("Your application is up to date,do you still want to check", "Conversion Was Completed", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
                btnUpload.Enabled = False

            End If
            ' Both credential boxes must be filled before anything is sent to the server.
            If txtUsername.Text = "" Or txtPassword.Text = "" Then
                MessageBox.Show("You have not entered your credentials", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : Exit Sub
            End If
            ' Lets the form repaint its new caption before the blocking web call.
            Application.DoEvents()
            Me.Text = "Checking account movement status"

            Domain = "http://www.smsvendor.example/dotnet/"
            ' The user name and password are escaped with Uri.EscapeDataString, so characters such
            ' as & or spaces stay inside their parameter. UniqueCode is appended unescaped. The
            ' breaker value matches the "||||" separator used to split the returned record.
            unoverIsChecked = "checkaccountmove.php?GodRules=YOUR_APP_KEY&ActionType=Is54 vs 15-17&UniqueCode=" & UniqueCode & "&password=" & Uri.EscapeDataString(txtPassword.Text) & "&username=" & Uri.EscapeDataString(txtUsername.Text) & "&option=0&breaker=||||"

            netRec = NorvinixWebClient.StringFromURL(Domain & unoverIsChecked)
            ' A reply such as "a++++success" splits into two parts, the second being "success". A
            ' reply with no "++++" gives one part and is treated as failure.
            x = Split(netRec, "++++")
            ' Only the failure branch does work; on success, control falls through to the record
            ' fetch.
            If x.Length > 1 AndAlso x(1) = "success" Then
            Else
                MessageBox.Show("You account has been moved or your username or password is incorrect", "Invalid entry") : Exit Sub
            End If
            Application.DoEvents()
            Me.Text = "Fetching records from old system,please wait....."
            ' Same parameters as the account check, sent to the endpoint that returns the stored
            ' record.
            unoverIsChecked = "EditRecordnet.php?GodRules=YOUR_APP_KEY&ActionType=Is54 vs 15-17&UniqueCode=" & UniqueCode & "&password=" & Uri.EscapeDataString(txtPassword.Text) & "&username=" & Uri.EscapeDataString(txtUsername.Text) & "&option=0&breaker=||||"
            netRec = NorvinixWebClient.StringFromURL(Domain & unoverIsChecked)
            x = Split(netRec, "++++")
            If x.Length > 1 AndAlso x(1) = "success" Then
                Me.Text = "Connection to the server was successful"
                Application.DoEvents()
                ' The record is the third "++++" part. A reply with only two parts raises an index
                ' error here, which the outer Catch reports as a connection failure.
                Dim y() As String = Split(x(2).ToString, "||||")
                Dim registrationWebtrans As New WebRegistration
                ' Records with more than seven fields go to registration. The assignments below
                ' read fields 0 to 13 by fixed position, so the server's field order must match
                ' them exactly.
                If y.Length > 7 Then
                    'this is reseller
                    registrationWebtrans.IsAccountMovement = True
                    registrationWebtrans.txtCompName.Text = y(0).ToString
                    registrationWebtrans.txtCompAddress.Text = y(1).ToString
                    registrationWebtrans.txtManager.Text = y(2).ToString
                    registrationWebtrans.txtContactEmail.Text = y(3).ToString
                    registrationWebtrans.txtContactPhone.Text = y(4).ToString
                    registrationWebtrans.txtUsername.Text = y(5).ToString
                    registrationWebtrans.txtPassword.Text = y(6).ToString
                    ' The same stored password fills both password boxes, so the two agree when
                    ' the dialog opens.
                    registrationWebtrans.txtReTypePassword.Text = y(6).ToString
                    registrationWebtrans.txtReligion.Text = y(7).ToString
                    registrationWebtrans.txtCountry.Text = y(8).ToString
                    ' Not reset to today when the form is shown (BaseForm.Look4DatePicker).
                    registrationWebtrans.dptDOB.Initialize2CurrentDate = False
                    registrationWebtrans.dptDOB.Text = y(9).ToString
                    registrationWebtrans.txtpasswordHint.Text = y(10).ToString
                    ' Val turns non-numeric or empty text into 0, and 0 becomes route 1. For
                    ' example, "3" gives 3, while "" or "abc" gives 1.
                    registrationWebtrans.RouteId = IIf(Val(y(11).ToString) = 0, 1, Val(y(11)))
                    ' Any nonzero number makes the account a reseller; "0", empty or non-numeric
                    ' text gives False.
                    registrationWebtrans.isReseller = IIf(Val(y(12)) = 0, False, True)
                    ' The package is stored in ResellerPackage, outside the dialog, rather than on
                    ' the form.
                    ResellerPackage = y(13)
                    ' The credentials typed here are handed to the dialog alongside the fetched
                    ' record.
                    registrationWebtrans.netPassword = txtPassword.Text
                    registrationWebtrans.netUsername = txtUsername.Text
                    ' Modal, so this handler does not finish until the registration dialog closes.
                    registrationWebtrans.ShowDialog(Me)
                Else
                    'This is vendor
                    Me.Text = "Connection to the server was successful"
                End If
            Else
                Me.Text = "Connection to the server failed"
            End If
        Catch ex As Exception
            ' Every exception in the handler, including index errors from a short reply, ends up
            ' as this same message.
            MessageBox.Show("Connection to the server failed", "CONNECTION ERROR")
        End Try

    End Sub

    ''' <summary>
    ''' Same completed-conversion check as the upload button, then a folder prompt to locate the old
    ''' installation.
    ''' </summary>
    Private Sub btnDataConversion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDataConversion.Click
        Dim sqlIsVers As String = "select conversionStatus from config where conversionStatus=1"
        If GenTool.HasRows(sqlIsVers) Then
            If MessageBox.Show("Your application is up to date,do you still want to check", "Conversion Was Completed", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
            btnDataConversion.Enabled = False

        End If
        Dim dlg As New FolderBrowserDialog
        ' The dialog result is not read. On Cancel, SelectedPath stays empty, and the path test
        ' below skips the conversion.
        dlg.ShowDialog()

        Dim path As String = dlg.SelectedPath
        Dim str As String = ""
        If path <> "" Then
            ' If smsblastool5.mdb exists in the folder, extraction runs with Isversion5 False.
            ' Otherwise it falls back to Number Generation.mdb with Isversion5 True.
            str = path & "\smsblastool5.mdb"
            Dim isExist As Boolean = System.IO.File.Exists(str)

            If Not isExist Then
                ' The confirmation is asked only on the fallback path, before the second file is
                ' looked for.
                If MessageBox.Show("Are you sure you want to move your data", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
                str = path & "\Number Generation.mdb"
                isExist = System.IO.File.Exists(str)
                If Not isExist Then
                    ' Neither file exists in the chosen folder, so nothing is read or written.
                    MessageBox.Show("Require file was not found!", "Please choose location where you installed your version of sms blast tool")

                    Exit Sub
                End If
                beginExtraction(str, True)
            Else
                beginExtraction(str, False)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Works in three phases: it builds SQL from the old file's tables, runs that SQL in one
    ''' transaction on the current database, then fills addressbook.GroupID from matching
    ''' addressgroup rows. Isversion5 chooses which Draft columns are read and how msgType and
    ''' GTransCode are filled.
    ''' </summary>
    Private Sub beginExtraction(ByVal sPath As String, ByVal Isversion5 As Boolean)
        Dim frmProc As New SendSMSProcess
        Dim arrSQL As New ArrayList
        Dim sSQL As String = ""
        Dim dsData As DataSet
        Dim mConnect As OleDbConnection = Nothing
        Try
            ' Stops the download timer while the database is rewritten. The Finally block turns it
            ' back on whatever the outcome.
            frmGlobalSMSCenter.Timer4Download.Enabled = False
            ' Reads the old file through the Jet 4.0 provider, using the database password in the
            ' connection string.
            Dim ConnString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & sPath & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            ''Create datarow dim and initialized it 
            Dim groupTable() As String = "AddressGroup,AddressBook,Draft".Split(",")
            ' Entries line up by index with groupTable, so entry i is the select list for table i.
            ' For Draft, the Isversion5 list has seven columns and the other list has nine, adding
            ' Transcode and msgtype.
            Dim colColumn As New ArrayList
            If Isversion5 Then
                colColumn.Add(" GroupName ")
                colColumn.Add(" CompleteName,MobileNumbers,DOB,EmailAddress,GroupName ")
                colColumn.Add(" GSM,SenderName,MessageBody,DateSaved,TimeSave,Status,ReportLocation ") 'Draft

            Else
                colColumn.Add(" GroupName")
                colColumn.Add(" CompleteName,MobileNumbers,DOB,EmailAddress,GroupName ")
                colColumn.Add(" GSM,SenderName,MessageBody,DateSaved,TimeSave,Status,ReportLocation,Transcode,msgtype ") 'Draft
            End If
            ''and initialized it 
            dsData = New DataSet


            ' Clears any earlier cancel request before the progress form is shown.
            frmProc.CancelStartedProcess = False
            frmProc.Show()
            frmProc.Text = "Generating script"
            Dim gIncrement As Int64, indexMT As Short = 0
            For indexMT = 0 To groupTable.Length - 1
                ' A delete for each target table is queued before its inserts, even when the
                ' source table is empty. Running the script therefore always empties all three
                ' tables in the current database.
                arrSQL.Add("Delete from " & groupTable(indexMT))
                dsData = GenTool.DataSetData("Select " & colColumn(indexMT) & " from " & groupTable(indexMT), ConnString, _TypeOfDatabase)
                ' A missing data set or zero rows skips that table's inserts, but its queued
                ' delete still runs.
                If Not dsData Is Nothing AndAlso dsData.Tables(0).Rows.Count > 0 Then
                    ' The outer bar tracks tables: after the second table it shows 2 of 3.
                    GenTool.Docountering(frmProc.Bar1, frmProc.lblCounter, groupTable.Length, indexMT + 1, "")
                    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

                    For gIncrement = 0 To dsData.Tables(0).Rows.Count - 1 ''Start writting scripts here
                        ' The inner bar tracks rows within the current table.
                        GenTool.Docountering(frmProc.Bar2, frmProc.lblCounter1, dsData.Tables(0).Rows.Count, gIncrement + 1, "")
                        ''''''''''''''''''########################
                        Dim generateSQL As String = ""
                        ''''''''''''''''''########################
                        Dim rowCode As String = GenTool.GenerateRNDCode(True, True) & GenTool.GenerateUniqueCode() & GenTool.GenerateRNDCode(True, True)
                        ''''''''''''''''''########################
                        Dim datRow As DataRow = dsData.Tables(0).Rows(gIncrement)
                        ''''''''''''''''''########################

                        If indexMT = 0 Then
                            ' Each group keeps its name, with a null name stored as an empty
                            ' string. It gets a newly generated TransCode, the current UserID, and
                            ' IsPublic 0.
                            generateSQL = "Insert Into addressgroup(GroupName,TransCode,UserID,IsPublic) Values(" & GenTool.addbackslash(IIf(datRow.IsNull(0), "", datRow(0)), NorvinixFunctions.DBType.DBString, False) & "," & GenTool.addbackslash(rowCode, NorvinixFunctions.DBType.DBString, False) & "," & UserID & ",0)"
                        ElseIf indexMT = 1 Then
                            ' The row index is appended, so codes generated at the same moment
                            ' still differ from row to row.
                            rowCode = GenTool.GenerateUniqueCode() & GenTool.GenerateRNDCode(True, True) & GenTool.GenerateRNDCode(True, True) & GenTool.GenerateUniqueCode() & gIncrement.ToString
                            ' GName copies the source GroupName; GroupID is left empty here and
                            ' filled in the cross-check pass after the commit.
                            generateSQL = "Insert into addressbook(Surname,Mobile,DOB,EmailAddress,GName,Status,UserID,TransCode) Values (" & GenTool.addbackslash(IIf(datRow.IsNull(0), "", datRow(0)), NorvinixFunctions.DBType.DBString, False) & "," & GenTool.addbackslash(IIf(datRow.IsNull(1), "", datRow(1)), NorvinixFunctions.DBType.DBString, False) & "," & GenTool.addbackslash(IIf(datRow.IsNull(2), "", datRow(2)), 2, False) & "," & GenTool.addbackslash(IIf(datRow.IsNull(3), "", datRow(3)), NorvinixFunctions.DBType.DBString, False) & "," & GenTool.addbackslash(IIf(datRow.IsNull(4), "", datRow(4)), NorvinixFunctions.DBType.DBString, False) & ",0," & UserID & "," & GenTool.addbackslash(rowCode, NorvinixFunctions.DBType.DBString, False) & ")"
                        ElseIf indexMT = 2 Then
                            rowCode = GenTool.GenerateRNDCode(True, True) & GenTool.GenerateUniqueCode() & GenTool.GenerateRNDCode(True, True) & GenTool.GenerateUniqueCode() & gIncrement.ToString
                            ' A new group code is built for every draft row, so no two imported
                            ' drafts share a GTransCode.
                            Dim uniqueGroupCode As String = GenTool.GenerateRNDCode(True, True) & GenTool.GenerateRNDCode(True, True) & GenTool.GenerateUniqueCode() & GenTool.GenerateRNDCode(True, True)
                            If Isversion5 Then
                                ' Older layout: msgType is always the literal 'Text'.
                                generateSQL = "Insert into draft(GSM,SenderName,MessageBody,DateSaved,TimeSave,Status,ReportLocation,msgType,UserID,TransCode,GTransCode) Values(" & GenTool.addbackslash(IIf(datRow.IsNull(0), "", datRow(0)), NorvinixFunctions.DBType.DBString, False) & "," & GenTool.addbackslash(IIf(datRow.IsNull(1), "", datRow(1)), NorvinixFunctions.DBType.DBString, False) & "," & GenTool.addbackslash(IIf(datRow.IsNull(2), "", datRow(2)), NorvinixFunctions.DBType.DBString, False) _
                                            & "," & GenTool.addbackslash(IIf(datRow.IsNull(3), "", datRow(3)), 2, False) & "," & GenTool.addbackslash(IIf(datRow.IsNull(4), "", datRow(4)), NorvinixFunctions.DBType.DBString, False) & "," & GenTool.addbackslash(IIf(datRow.IsNull(5), "", datRow(5)), NorvinixFunctions.DBType.DBString, False) & "," & GenTool.addbackslash(IIf(datRow.IsNull(6), "", datRow(6)), NorvinixFunctions.DBType.DBString, False) & ",'Text'," & UserID & "," & GenTool.addbackslash(rowCode, NorvinixFunctions.DBType.DBString, False) & "," & GenTool.addbackslash(uniqueGroupCode, NorvinixFunctions.DBType.DBString, False) & ")"
                            Else
                                Dim uniqueDifferentCode As String = GenTool.GenerateRNDCode(True, True) & GenTool.GenerateRNDCode(True, True) & GenTool.GenerateRNDCode(True, True) & GenTool.GenerateUniqueCode() & gIncrement.ToString
                                ' Newer layout: msgType comes from column 8 (msgtype), and
                                ' GTransCode uses its own per-row code with the row index
                                ' appended.
                                generateSQL = "Insert into draft(GSM,SenderName,MessageBody,DateSaved,TimeSave,Status,ReportLocation,msgType,UserID,TransCode,GTransCode) Values(" & GenTool.addbackslash(IIf(datRow.IsNull(0), "", datRow(0)), NorvinixFunctions.DBType.DBString, False) & "," & GenTool.addbackslash(IIf(datRow.IsNull(1), "", datRow(1)), NorvinixFunctions.DBType.DBString, False) & "," & GenTool.addbackslash(IIf(datRow.IsNull(2), "", datRow(2)), NorvinixFunctions.DBType.DBString, False) _
                                       & "," & GenTool.addbackslash(IIf(datRow.IsNull(3), "", datRow(3)), 2, False) & "," & GenTool.addbackslash(IIf(datRow.IsNull(4), "", datRow(4)), NorvinixFunctions.DBType.DBString, False) & "," & GenTool.addbackslash(IIf(datRow.IsNull(5), "", datRow(5)), NorvinixFunctions.DBType.DBString, False) & "," & GenTool.addbackslash(IIf(datRow.IsNull(6), "", datRow(6)), NorvinixFunctions.DBType.DBString, False) & "," & GenTool.addbackslash(IIf(datRow.IsNull(8), "", datRow(8)), NorvinixFunctions.DBType.DBString, False) & "," & UserID & "," & GenTool.addbackslash(rowCode, NorvinixFunctions.DBType.DBString, False) & "," & GenTool.addbackslash(uniqueDifferentCode, NorvinixFunctions.DBType.DBString, False) & ")"
                            End If

                        End If

                        ' Statements are only collected here. Nothing touches the current database
                        ' until every source table has been read.
                        arrSQL.Add(generateSQL)

                        ''''''''''''''''''########################
                        datRow = Nothing
                        ''''''''''''''''''########################
                        If frmProc.CancelStartedProcess Then
                            ' Answering No clears the flag and continues. Yes leaves before any
                            ' queued statement runs, so the current database is unchanged; Finally
                            ' still restores the timer and disposes the progress form.
                            If MessageBox.Show("Are you sure you want to stop the process", "Choose either Yes or No", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                                frmProc.CancelStartedProcess = False
                            Else
                                Exit Sub
                            End If
                        End If
                        Application.DoEvents()
                    Next
                End If
                Application.DoEvents()
            Next
            frmProc.Bar2.Visible = False
            frmProc.lblCounter1.Visible = False
            If Not dsData Is Nothing Then dsData.Dispose()
            ' Queued last, so the conversion is marked complete only in the same commit as the
            ' imported data.
            SQL = "Update config SET conversionStatus=1"
            arrSQL.Add(SQL)
            frmProc.Text = "Insert script to the database"
            ' Opens the application's own database through _ConnectionString, not the old file
            ' opened through ConnString.
            mConnect = New OleDbConnection(_ConnectionString)
            mConnect.Open()
            ' All deletes, inserts and the status update share this transaction. An exception
            ' before Commit jumps to Catch, so none of the batch is committed.
            Dim trans As OleDbTransaction = mConnect.BeginTransaction()
            Dim iCount As Int64
            Dim cmd As OleDbCommand
            For iCount = 0 To arrSQL.Count - 1
                ' The index passed to the progress counter is zero-based here, unlike the row loop
                ' above, which passes gIncrement + 1.
                GenTool.Docountering(frmProc.Bar1, frmProc.lblCounter, arrSQL.Count, iCount, "")
                sSQL = arrSQL(iCount)
                cmd = New OleDbCommand(sSQL, mConnect, trans)
                cmd.ExecuteNonQuery()
                cmd.Dispose()
                Application.DoEvents()
            Next
            trans.Commit()

            If Not dsData Is Nothing Then dsData.Dispose()

            ' Reads each distinct GName now present in the current address book, after the inserts
            ' have been committed.
            dsData = GenTool.DataSetData("Select GName from addressbook group by  GName")
            arrSQL.Clear()
            frmProc.Text = "Cross-Checking addressbook/addressgroup"
            If Not dsData Is Nothing AndAlso dsData.Tables(0).Rows.Count > 0 Then
                Dim rowIndex As Int64
                Dim GName, groupID As Object
                For rowIndex = 0 To dsData.Tables(0).Rows.Count - 1
                    GenTool.Docountering(frmProc.Bar1, frmProc.lblCounter, dsData.Tables(0).Rows.Count, rowIndex, "")

                    Dim rowData As DataRow = dsData.Tables(0).Rows(rowIndex)
                    GName = IIf(rowData.IsNull(0), "", rowData(0))
                    ' Finds the TransCode of the group with the same name; that code becomes the
                    ' group link for the address rows.
                    groupID = GenTool.SingleValue("Select TransCode from addressgroup where GroupName=" & GenTool.addbackslash(GName, NorvinixFunctions.DBType.DBString, False))
                    ' Updates every addressbook row that has this GName in one statement.
                    SQL = "Update addressbook SET GroupID=" & GenTool.addbackslash(groupID, NorvinixFunctions.DBType.DBString, False) & " where GName=" & GenTool.addbackslash(GName, NorvinixFunctions.DBType.DBString, False)
                    arrSQL.Add(SQL)


                    rowData = Nothing
                Next
            End If
            'close insert entry
            frmProc.Text = "Cleaning up...,please wait"
            Dim updateIndex As Int64
            Dim updateCmd As OleDbCommand
            For updateIndex = 0 To arrSQL.Count - 1
                GenTool.Docountering(frmProc.Bar1, frmProc.lblCounter, arrSQL.Count, updateIndex, "")
                sSQL = arrSQL(updateIndex)
                ' No transaction is used here: each update is applied on its own. If one fails,
                ' the earlier updates and the already committed inserts remain in place.
                updateCmd = New OleDbCommand(sSQL, mConnect)
                updateCmd.ExecuteNonQuery()
                updateCmd.Dispose()
                Application.DoEvents()
            Next

            If Not dsData Is Nothing Then dsData.Dispose()
            mConnect.Dispose()
            MessageBox.Show("Data/version conversion was successful", "Success")
        Catch ex As Exception
            ' The error is recorded under this routine's name before the user sees a generic
            ' failure message.
            GrabError(ex.Message, "beginExtraction")
            MessageBox.Show("Error occured please try again later or consult the vendor", "Fail")
        Finally
            ' Runs on success, failure and cancel alike, so the timer and the progress form never
            ' stay in their conversion state.
            frmGlobalSMSCenter.Timer4Download.Enabled = True
            If Not mConnect Is Nothing Then mConnect.Dispose()
            frmProc.Dispose()
        End Try
    End Sub


End Class
