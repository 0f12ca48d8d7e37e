''' <summary>
''' Lets the user pick a carrier and then one of its network IDs, lists the matching generated
''' mobile numbers in the grid, and deletes the numbers stored under the chosen network ID. Loading
''' fills the provider list. Choosing a provider reloads the network ID list and the grid. Choosing
''' a network ID narrows the grid. The delete needs both lists set.
''' </summary>
Public Class Delete_GSM
    Private Sub Delete_GSM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cboProvider.Refresh_SQL(False, "")

    End Sub

    Private Sub cboProvider_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboProvider.SelectedIndexChanged
        CboNetworkID.Items.Clear()
        CboNetworkID.Text = ""
        ' Single quotes are doubled so a carrier name containing an apostrophe stays inside the
        ' SQL string literal.
        CboNetworkID.CommandText = "Select UniqueNetworkID from GSMProviders where Carrier='" & cboProvider.Text.Trim.Replace("'", "''") & "'"
        CboNetworkID.Refresh_SQL(False, "")

        grd.CommandText = "Select GSM as 'Mobile Number',Carrier as 'Network Provider' from GSMProviders,generatedmobile where  GSMProviders.UniqueNetworkID=generatedmobile.UniqueID and GSMProviders.Carrier='" & cboProvider.Text.Replace("'", "''") & "'"
        grd.FillGrid()
        ' The title shows the grid's row count minus one, so 11 grid rows display as 10.
        Me.Text = "Clear Generated Numbers:: " & (grd.RowCount - 1) & ")"

    End Sub

    Private Sub CboNetworkID_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboNetworkID.SelectedIndexChanged
        grd.CommandText = "Select GSM as 'Mobile Number',Carrier as 'Network Provider' from GSMProviders,generatedmobile where   GSMProviders.UniqueNetworkID=generatedmobile.UniqueID and GSMProviders.Carrier='" & cboProvider.Text.Replace("'", "''") & "' and  generatedmobile.UniqueID='" & CboNetworkID.Text.Replace("'", "''") & "'"
        grd.FillGrid()
        Me.Text = "Clear Generated Numbers:: " & (grd.RowCount - 1) & ")"
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try

            If cboProvider.Text = "" Or CboNetworkID.Text = "" Then
                MessageBox.Show("Please select from two drop down buttons above", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            If MessageBox.Show("Are you sure you want delete this " & (grd.RowCount - 1) & " records", "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.No Then Exit Sub

            ' The count is read before the delete so the audit entry can report how many rows were
            ' removed. It is stored in UniqueID, and Val turns a non-numeric result into 0.
            Dim UniqueID = Val(CLVar.GenTool.getSingleValue("Select count(sysID)  from generatedmobile where UniqueID='" & CboNetworkID.Text.Replace("'", "''") & "'"))
            ' Only the network ID filters this delete, not the carrier.
            Dim deleteSQL = "Delete  from generatedmobile where UniqueID='" & CboNetworkID.Text.Replace("'", "''") & "'"
            CLVar.GenTool.ExecuteSQL(deleteSQL)

            ' No audit entry is written when nothing matched.
            If UniqueID <> 0 Then CLVar.GenTool.CreateAuditHistory("Deleted " & UniqueID.ToString & " Mobile Numbers from " & cboProvider.Text & "::" & CboNetworkID.Text)

            MsgBox("Record(s) deleted successfully", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Success")
            ' The grid is blanked down to one empty row rather than re-queried.
            grd.Rows(0).Cells(0).Value = ""
            grd.Rows(0).Cells(1).Value = ""
            grd.RowCount = 1

        Catch ex As Exception
            CLVar.GrabError(ex.Message, Me.Text)
            Exit Sub
        End Try
    End Sub
End Class
