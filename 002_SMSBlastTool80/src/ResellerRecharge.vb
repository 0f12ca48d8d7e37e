''' <summary>
''' Lets a reseller move SMS credit to one of its clients and keeps a local log of those transfers.
''' When the form is shown, it fills the grid with all logged transfers joined to client details and
''' loads both client pickers. Picking a client code fills the company name, address and mobile
''' fields from the client table. Picking from the name list narrows the grid by the id in
''' txtClientID. The connect button checks the inputs, asks the remote SOAP service to transfer the
''' credit, and adds a local log row only when the service answers "1".
''' </summary>
Public Class ResellerRecharge
    Private _ClientMobile As String
    ''' <summary>
    ''' w is appended verbatim after the join condition, so it must be empty or begin with AND to
    ''' extend the WHERE clause.
    ''' </summary>
    Private Sub LoadSQL(Optional ByVal w As String = "")
        Me.grd.CommandText = "select SN,CompanyName,contactPerson,UsernameOwner,UniqueCodeOwner,UniqueCodeResold, smsqty,DateRecorded from smsreseller,ResellerClients where smsreseller.UniqueCodeResold=ResellerClients.UniqueCode " & w
        Me.grd.FillGrid()
    End Sub
    Private Sub Reseller_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        LoadSQL("")
        ' This shared owner code is later stored as UniqueCodeOwner in the transfer log.
        txtRUniqueCode.Text = UniqueCode
        cboClientNameList.Refresh_SQL(False, "")
        cboCCode.Refresh_SQL(False, "")
    End Sub

    Private Sub btnConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnect.Click
        Try
            ' Each check below shows a message and returns before any server call.
            If Me.txtRPassword.Text = "" Or txtRUsername.Text = "" Then
                MessageBox.Show("You have not entered your reseller username and password", "Invalid username or password")
                Exit Sub
            End If
            If Me.cboCCode.Text = "" Then
                MessageBox.Show("You have not selected client you want to transfer credit to", "Invalid customer")
                Exit Sub
            End If
            ' Val gives 0 for blank or non-numeric text, so "" and "abc" are rejected, while "25x"
            ' passes as 25.
            If Val(Me.txtSMSQTY.Text) = 0 Then
                MessageBox.Show("You have not entered qty of credit you are transfering", "Invalid account")
                Exit Sub
            End If
            Me.Text = "Connecting to server...please wait"
            ' Lets the new title paint before the blocking SOAP call.
            Application.DoEvents()
            Dim SoapLK As xsmsblast.mitatiasmsBlast = GenTool.MakeSoapLink()
            Dim result As String = GenTool.ExtractResult(SoapLK.AccountTransfer(UniqueCode, Me.txtRUsername.Text, Me.txtRPassword.Text, Me.cboCCode.Text, CLng(Val(Me.txtSMSQTY.Text))))
            ' Only the exact string "1" counts as success; any other reply is shown to the user as
            ' it is.
            If result = "1" Then
                Me.Text = "Connection to the server was successful"
                Dim sql As String = "Insert into smsreseller(UniqueCodeOwner,UniqueCodeResold,smsqty,DateRecorded) Values (" & GenTool.addbackslash(Me.txtRUniqueCode.Text, NorvinixFunctions.DBType.DBString, False) & "," & GenTool.addbackslash(Me.cboCCode.Text, NorvinixFunctions.DBType.DBString, False) & "," & Val(Me.txtSMSQTY.Text) & "," & GenTool.addbackslash(Me.dptTranfer.Text, NorvinixFunctions.DBType.DBString, False) & ")"
                ' The server transfer has already happened here, so a failed local insert changes
                ' only the message.
                If GenTool.ExecuteDatabase(sql, False) Then
                    MessageBox.Show("Transfer was successful,update was successful", "Success")
                Else
                    MessageBox.Show("Transfer was successful,update was NOT successful", "OK")
                End If
            Else
                Me.Text = "Connection to the server failed"
                MessageBox.Show(result, "System Notice", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ' Any exception in the call or the insert is reported as a connection failure.
            MessageBox.Show("Connection to the server failed", "Internet timeout")
        End Try
    End Sub

    Private Sub cboClientNameList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClientNameList.SelectedIndexChanged
        ' An empty or non-numeric txtClientID becomes "AND sysID=0".
        LoadSQL("  AND sysID=" & Val(Me.txtClientID.Text))
    End Sub
    Public Property ClientMobile As String
        Get
            Return _ClientMobile
        End Get
        Set(ByVal value As String)
            _ClientMobile = value
        End Set
    End Property
    Private Sub cboCCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCCode.SelectedIndexChanged
        Dim ds As DataSet = GenTool.DataSetData("Select CompanyName,CompanyAddress,Mobile from resellerclients where UniqueCode=" & GenTool.addbackslash(Me.cboCCode.Text, NorvinixFunctions.DBType.DBString, False))
        Try
            ' Only the first matching row is used; with no match, the three fields keep their
            ' previous values.
            If IsNothing(ds) = False AndAlso ds.Tables(0).Rows.Count >= 1 Then
                Dim dr As Data.DataRow = ds.Tables(0).Rows(0)
                txtCCompanyName.Text = CStr(IIf(dr.IsNull(0), "", dr.Item(0)))
                txtCCompanyAddress.Text = CStr(IIf(dr.IsNull(1), "", dr.Item(1)))
                txtCMobile.Text = CStr(IIf(dr.IsNull(2), "", dr.Item(2)))
                dr = Nothing
                ds.Dispose()
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
