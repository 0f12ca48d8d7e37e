Public Class Mobile_Generator
    ' TransCode of the last batch generated here, handed to CopyGeneratedMobile.
    Private Transcode As String = ""

    Private Sub Mobile_Generator_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        cboProvider.Refresh_SQL(False, "")
        txtMaxDigit.Text = CLVar.MobileMaxDigit.ToString
    End Sub

    Private Sub cboProvider_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboProvider.SelectedIndexChanged
        CboNetworkID.Items.Clear()
        CboNetworkID.Text = ""
        CboNetworkID.CommandText = "Select UniqueNetworkID from GSMProviders where Carrier=" & CLVar.GenTool.addbackslash(cboProvider.Text.Trim, NorvinixFunctions.DBType.DBString, False)
        CboNetworkID.Refresh_SQL(False, "")
    End Sub

    ''' <summary>
    ''' Builds Qty distinct numbers of MaxDigit digits that start with the network ID and stores
    ''' them in generatedmobile as one batch (TransCode); each number is its own GTransCode.
    ''' </summary>
    Private Sub btnGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerate.Click
        Dim prefix As String = CboNetworkID.Text.Trim
        Dim qty As Integer = CInt(Val(txtQty.Text))
        Dim digits As Integer = CInt(Val(txtMaxDigit.Text))
        If cboProvider.Text = "" Or prefix = "" Then
            MessageBox.Show("Please select from two drop down buttons above", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If qty < 1 Or digits <= prefix.Length Then
            MessageBox.Show("Please enter the quantity and a max mobile digit longer than the network ID", "Invalid entry")
            Exit Sub
        End If
        If MessageBox.Show("Are you sure you want to generate " & qty & " mobile numbers", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
        Try
            Transcode = CLVar.GenTool.GenerateRNDCode(True, True) & CLVar.GenTool.GenerateUniqueCode() & CLVar.GenTool.GenerateRNDCode(True, True)
            Dim rnd As New Random
            Dim made As New HashSet(Of String)
            Dim tries As Long = 0
            Do While made.Count < qty And tries < qty * 10L
                tries += 1
                Dim gsm As String = prefix
                Do While gsm.Length < digits
                    gsm &= rnd.Next(10).ToString
                Loop
                If made.Add(gsm) Then
                    CLVar.GenTool.ExecuteWithValues("Insert into generatedmobile (GSM,TransCode,GTransCode,UniqueID) values (@p0,@p1,@p0,@p2)", gsm, Transcode, prefix)
                    If made.Count Mod 100 = 0 Then Me.Text = "Mobile Generator:: " & made.Count & " generated" : Application.DoEvents()
                End If
            Loop
            Me.Text = "Mobile Generator:: " & made.Count & " generated"
            CLVar.GenTool.CreateAuditHistory("Generated " & made.Count & " Mobile Numbers for " & cboProvider.Text & "::" & prefix)
            MessageBox.Show(made.Count & " mobile numbers generated", "Success")
        Catch ex As Exception
            CLVar.GrabError(ex.Message, Me.Text)
            MessageBox.Show("Error occured please try again", "Error")
        End Try
    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        Dim x As New CopyGeneratedMobile
        x.Transcode = Transcode
        x.MdiParent = Me.MdiParent
        x.Show()
    End Sub

    Private Sub btnDeleteGSM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteGSM.Click
        Dim x As New Delete_GSM
        x.MdiParent = Me.MdiParent
        x.Show()
    End Sub
End Class
