Imports System.Windows.Forms
Public Class Reseller_Clients
    ''' <summary>
    ''' Shared by the Shown handler and the download handler. Column order matters because other
    ''' handlers read cells by position: 1 is UniqueCode, 2 CompanyName, 4 CompanyAddress and 7
    ''' Mobile.
    ''' </summary>
    Dim SQLW As String = "Select sysID as SN,UniqueCode,CompanyName,Username,CompanyAddress,ContactPerson as CompanyOwner,Email,Mobile,Religion,Country,Credit from ResellerClients Order by CompanyName"

    ''' <summary>
    ''' Loads the local reseller clients into the grid, then appends the checkbox column that
    ''' btnSendSMS_Click reads as the last column. The refresh button also calls this handler.
    ''' </summary>
    Private Sub Reseller_Clients_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        grd.CommandText = SQLW
        grd.FillGrid()
        CheckBoxGridData.HeaderText = "Mark For SMS"
        grd.Columns.AddRange(CheckBoxGridData)
        grd.Columns(0).Width = 60
        Dim i As Integer
        ' Locks columns 2 through the second-to-last. Columns 0 and 1 and the appended checkbox
        ' column stay editable.
        For i = 2 To grd.ColumnCount - 2
            grd.Columns(i).ReadOnly = True
        Next
    End Sub

    Private Sub btnNewClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewClient.Click
        Try
            ' Nothing runs unless the user answers Yes.
            If (MessageBox.Show("Are you sure you want to check for new clients", "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Question)) = Windows.Forms.DialogResult.No Then Exit Sub
            ' Fetches this reseller's clients from the remote history tables. The aliases rename
            ' the columns to the local ResellerClients names, because SaveNow uses the downloaded
            ' column names directly as local field names. Val turns a non-numeric package into 0.
            Dim sql As String = "select clienthistory.UniqueCode,CompanyName,webUsername as UserName,CompanyAddress,ContactPerson,contactEmail as Email,contactPhone as Mobile,contactReligion as Religion,contactCountry as Country,smsQty as Credit from clienthistory,clientsubhistory where clienthistory.UniqueCode=clientsubhistory.UniqueCode AND resellerNo=" & Val(CLVar.ResellerPackage) & " group by clientsubhistory.UniqueCode"
            Dim TS As xsmsblast.mitatiasmsBlast = CLVar.GenTool.MakeSoapLink()
            ' The server receives the encrypted machine name and the query in one string,
            ' separated by "|||".
            Dim ds As DataSet = TS.getDataSet(CLVar.UniqueCode, CLVar.GenTool.EncryptSQL(My.Computer.Name) & "|||" & sql, My.Computer.Name)
            ' An empty result is treated the same as a failed connection.
            If (Not ds Is Nothing AndAlso ds.Tables(0).Rows.Count > 0) Then
                Me.Text = "Connection to the server was successful"
                ' Lets the new title paint before the save, which may take a while.
                System.Windows.Forms.Application.DoEvents()
                ' SaveNow rethrows its errors, so a failed local save ends in the Catch below and
                ' is reported as a connection failure.
                SaveNow(ds)
                grd.CommandText = SQLW
                grd.FillGrid()
            Else
                Me.Text = "Connection to the server failed"
                MessageBox.Show(Me.Text, "Internet timeout")
            End If
        Catch ex As Exception
            Me.Text = "Connection to the server failed"
            MessageBox.Show(Me.Text, "Internet timeout")
        End Try

    End Sub

    Private Sub btnRefreshed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefreshed.Click
        Reseller_Clients_Shown(sender, e)
    End Sub

    Private Sub grd_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grd.MouseDoubleClick
        ' Rows with a blank UniqueCode are ignored.
        If grd.Rows(grd.SelectedRow).Cells(1).Value = "" Then
            Exit Sub
        End If
        If (MessageBox.Show("Are You Sure You Want To Recharge " & grd.Rows(grd.SelectedRow).Cells(2).Value, "Choose Either Yes Or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question)) = Windows.Forms.DialogResult.No Then Exit Sub
        ' The recharge form is shown first, then its fields are filled from the selected row's
        ' company name, address and mobile.
        Dim InS As New ResellerRecharge
        InS.Show()
        InS.txtCCompanyName.Text = grd.Rows(grd.SelectedRow).Cells(2).Value
        InS.txtCCompanyAddress.Text = grd.Rows(grd.SelectedRow).Cells(4).Value
        InS.ClientMobile = grd.Rows(grd.SelectedRow).Cells(7).Value
    End Sub

    ''' <summary>
    ''' Copies each downloaded row into resellerclients. A row is inserted when no record has its
    ''' UniqueCode; otherwise the existing record is updated. Two progress bars on a SendSMSProcess
    ''' form track the columns and rows.
    ''' </summary>
    Private Sub SaveNow(ByVal ds As DataSet)
        Dim fm As New SendSMSProcess
        Try
            fm.Show()
            Dim fields, Constraint, values, TempSQL, SQL, TempD, TempD2 As String
            Dim cols As Short
            Dim RCount As Long
            Dim rCols As Short
            SQL = ""
            fields = ""
            ' Builds the field list once, since every row has the same columns. For example, the
            ' columns UniqueCode and CompanyName give "UniqueCode,CompanyName".
            For cols = 0 To ds.Tables(0).Columns.Count - 1
                If fields = "" Then
                    fields = ds.Tables(0).Columns(cols).ColumnName
                Else
                    fields = fields & "," & ds.Tables(0).Columns(cols).ColumnName
                End If
            Next
            For RCount = 0 To ds.Tables(0).Rows.Count - 1

                Constraint = ""
                values = ""
                For rCols = 0 To ds.Tables(0).Columns.Count - 1
                    ' A null cell becomes an empty string before GetTypeValue formats it for the
                    ' column's data type.
                    TempD = IIf(ds.Tables(0).Rows(RCount).IsNull(rCols) = True, "", ds.Tables(0).Rows(RCount).Item(rCols))
                    If values = "" Then
                        values = CLVar.GenTool.GetTypeValue(ds.Tables(0).Columns(rCols).DataType.Name, TempD)
                    Else
                        values = values & "," & CLVar.GenTool.GetTypeValue(ds.Tables(0).Columns(rCols).DataType.Name, TempD)
                    End If
                    'build an update statement
                    TempD2 = ds.Tables(0).Columns(rCols).ColumnName
                    ' Builds the SET list for the update path in parallel with the insert values,
                    ' so either statement can be chosen after the existence check.
                    If Constraint = "" Then
                        Constraint = TempD2 & "=" & CLVar.GenTool.GetTypeValue(ds.Tables(0).Columns(rCols).DataType.Name, TempD)
                    Else
                        Constraint = Constraint & "," & TempD2 & "=" & CLVar.GenTool.GetTypeValue(ds.Tables(0).Columns(rCols).DataType.Name, TempD)
                    End If
                    CLVar.GenTool.Docountering(fm.Bar1, fm.lblCounter, ds.Tables(0).Columns.Count, rCols, "")
                Next
                ' Looks up the row by UniqueCode to choose between insert and update.
                SQL = "Select TransCode from resellerclients where UniqueCode=" & CLVar.GenTool.addbackslash(ds.Tables(0).Rows(RCount)("UniqueCode"), NorvinixFunctions.DBType.DBString, False)
                If Not CLVar.GenTool.HasRows(SQL) Then
                    TempSQL = "Insert Into resellerclients(" & fields & ") VALUES (" & values & ")"
                Else
                    TempSQL = "Update resellerclients SET " & Constraint & "  where UniqueCode=" & CLVar.GenTool.addbackslash(ds.Tables(0).Rows(RCount)("UniqueCode"), NorvinixFunctions.DBType.DBString, False)
                End If
                ' A failed statement stops the loop. Rows saved before it stay in the database.
                If Not CLVar.GenTool.ExecuteDatabase(TempSQL) Then Throw New Exception("Saving a downloaded client failed")
                CLVar.GenTool.Docountering(fm.Bar2, fm.lblCounter1, ds.Tables(0).Rows.Count, RCount, "")
            Next
            Exit Sub
        Catch ex As Exception
            Throw
        Finally
            ' Runs on both success and failure, so the progress form always closes.
            fm.Dispose()
        End Try
    End Sub

    Private Sub btnSendSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendSMS.Click
        Try
            Dim clients As Long = 0
            Dim smsClient As String = ""
            Dim chk As Boolean = False
            Dim Ind As Long
            ' Collects the mobile number of every row whose last-column checkbox parses as True.
            ' Empty or unparseable values count as unchecked.
            For Ind = 0 To grd.RowCount - 1
                If Not grd.Rows(Ind).Cells(grd.ColumnCount - 1).Value Is Nothing Then
                    Try
                        chk = Boolean.Parse(grd.Rows(Ind).Cells(grd.ColumnCount - 1).Value)
                    Catch ex As Exception
                        chk = False
                    End Try
                    If chk Then
                        clients += 1
                        ' Each number is followed by a comma. For example, two marked rows give
                        ' "0801,0802,".
                        smsClient &= grd.Rows(Ind).Cells(7).Value.ToString & ","
                    End If
                End If
            Next
            ' This check guarantees at least one trailing comma, so the Left call below always has
            ' a length of 0 or more.
            If clients = 0 Then
                MessageBox.Show("You have not selected any client you want to send SMS to", "Please select from the last column", MessageBoxButtons.OK)
                Exit Sub
            End If
            If (MessageBox.Show("You have chosen " & clients.ToString & " Client(s),Do you want to continue", "Choose Either Yes Or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question)) = Windows.Forms.DialogResult.No Then Exit Sub
            Dim InS As New Send_SMS
            InS.Show()
            ' Drops the final comma. For example, "0801,0802," becomes "0801,0802".
            InS.txtmobile.Text = Strings.Left(smsClient, smsClient.Length - 1)
        Catch ex As Exception
            MessageBox.Show("Error occured please try again", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


End Class
