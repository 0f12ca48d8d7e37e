''' <summary>
''' Points a client (by its unique code) to the reseller's account on the server through the
''' web method AccountTransfer, with no credit moved.
''' </summary>
Public Class NewClient4Reseller

    Private Sub NewClient4Reseller_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        txtRUniqueCode.Text = UniqueCode
    End Sub

    Private Sub btnConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnect.Click
        Try
            If txtRPassword.Text = "" Or txtRUsername.Text = "" Then
                MessageBox.Show("You have not entered your reseller username and password", "Invalid username or password")
                Exit Sub
            End If
            If txtCUniqueCode.Text.Trim = "" Then
                MessageBox.Show("You have not entered the code of the client you want to move", "Invalid customer")
                Exit Sub
            End If
            If MessageBox.Show("Are you sure you want to move this client to your account", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
            Me.Text = "Connecting to server...please wait"
            Application.DoEvents()
            Dim SoapLK As xsmsblast.mitatiasmsBlast = GenTool.MakeSoapLink()
            Dim result As String = GenTool.ExtractResult(SoapLK.AccountTransfer(txtRUniqueCode.Text, txtRUsername.Text, txtRPassword.Text, txtCUniqueCode.Text.Trim, 0))
            If result = "1" Then
                Me.Text = "Connection to the server was successful"
                GenTool.CreateAuditHistory("Moved client " & txtCUniqueCode.Text.Trim & " to reseller account " & txtRUniqueCode.Text)
                MessageBox.Show("The client was moved to your account", "Success")
            Else
                Me.Text = "Connection to the server failed"
                MessageBox.Show(result, "System Notice", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show("Connection to the server failed", "Internet timeout")
        End Try
    End Sub
End Class
