''' <summary>
''' Maintains a table of mobile network providers (carrier name plus unique network ID) through a
''' form with a text box, a combo box and a grid. The form starts in insert mode, and
''' double-clicking a grid row switches it to update mode by loading that row's key and values into
''' the inputs. Saving builds an INSERT or UPDATE from the inputs depending on that mode, writes an
''' audit entry, then resets the form and refills the grid. Deleting removes the matching provider
''' rows and every generatedmobile row carrying the same network ID, after two confirmations.
''' </summary>
Public Class NetworkProviders
    ''' <summary>
    ''' Key of the row loaded by a double-click; it is read only in update mode, and update mode is
    ''' only entered by the double-click that sets it.
    ''' </summary>
    Private UniqueRecord As Int64 = 0
    ''' <summary>
    ''' Mode flag: True means Save inserts a new row, False means Save updates the row identified by
    ''' UniqueRecord.
    ''' </summary>
    Private dbH As Boolean = True
    Private Sub NetworkProviders_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cboProvider.Refresh_SQL(False, "")
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Dim MyDr As DialogResult = MessageBox.Show("Are you sure you want to  reset the form", _
                                             "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If MyDr = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        ResetClearForm()
    End Sub
    ''' <summary>
    ''' Returns the form to insert mode. UniqueRecord is left as it is because it is ignored while
    ''' dbH is True.
    ''' </summary>
    Private Sub ResetClearForm()
        cboProvider.Text = ""
        txtNetwordID.Text = ""
        btnSave.Text = "&Save Record"
        dbH = True
    End Sub
    Private Sub grd_ColumnAdded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewColumnEventArgs) Handles grd.ColumnAdded
        ' This runs once per added column, so column 1 is hidden as soon as a second column
        ' exists. Its value is still read on double-click as the sysID.
        If grd.ColumnCount > 1 Then
            grd.Columns(1).Visible = False
        End If
    End Sub


    Private Sub grd_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grd.MouseDoubleClick
        ' Cells 1, 2 and 3 are taken as key, carrier and network ID. The key lands in the WHERE
        ' sysID clause of the later UPDATE.
        UniqueRecord = Val(grd.Rows(grd.SelectedRow).Cells(1).Value)
        btnSave.Text = "&Update Record"
        dbH = False
        cboProvider.Text = grd.Rows(grd.SelectedRow).Cells(2).Value
        txtNetwordID.Text = grd.Rows(grd.SelectedRow).Cells(3).Value
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            Dim SqlComm As String = ""
            If cboProvider.Text = "" Then
                MessageBox.Show("You have not selected/entered Provider's name", "Error")
                Exit Sub
            End If
            If txtNetwordID.Text = "" Then
                MessageBox.Show("You have not entered Unique Network ID", "Error")
                Exit Sub
            End If

            Dim MyDr As DialogResult = MessageBox.Show("Are you sure you want to save this record", _
                                           "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If MyDr = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

            If dbH Then
                ' Each single quote is doubled so the text stays inside the SQL string literal;
                ' for example A'B is written as 'A''B'.
                SqlComm = "Insert Into GSMProviders (Carrier,UniqueNetworkID) values ('" & cboProvider.Text.Replace("'", "''") & "','" & txtNetwordID.Text.Replace("'", "''") & "')"
            Else
                SqlComm = "Update  GSMProviders set Carrier='" & cboProvider.Text.Replace("'", "''") & "',UniqueNetworkID='" & txtNetwordID.Text.Replace("'", "''") & "' where sysID=" & UniqueRecord
            End If

            CLVar.GenTool.ExecuteSQL(SqlComm)
            ' The audit text is chosen here, before ResetClearForm sets dbH back to True, so an
            ' update is still logged as an update.
            If dbH Then
                CLVar.GenTool.CreateAuditHistory("Saved Record")
            Else
                CLVar.GenTool.CreateAuditHistory("Updated Record")
            End If
            MessageBox.Show("Record Saved Successfully", "Success")
            ResetClearForm()
            grd.FillGrid()
            ' The title shows the row count after the grid has been refilled.
            Me.Text = "Network Providers:: " & grd.RowCount
        Catch ex As Exception
            ' On any failure the inputs are kept, so the user can correct them and save again.
            MessageBox.Show("Error Occured...please try again", "Error Occured")
        End Try

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If cboProvider.Text = "" Then
            MessageBox.Show("You have not selected/entered Provider's name", "Error")
            Exit Sub
        End If
        If txtNetwordID.Text = "" Then
            MessageBox.Show("You have not entered Unique Network ID", "Error")
            Exit Sub
        End If


        Dim MyDr As DialogResult = MessageBox.Show("Are you sure you want to delete this record", _
                                                     "Choose either yes or no", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If MyDr = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        ' A second prompt is shown because this delete also removes the generated mobile numbers
        ' tied to the network ID.
        MyDr = MessageBox.Show("Are you really sure you want to delete this record and its corresponding mobile numbers", _
                                                                 "Choose either ok or Cancel", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If MyDr = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Try


            Dim SqlComm = ""
            If cboProvider.Text <> "" And txtNetwordID.Text = "" Then
                SqlComm = "Delete  from GSMProviders where Carrier='" & cboProvider.Text.Trim.Replace("'", "''") & "'"
            Else
                SqlComm = "Delete  from GSMProviders where Carrier='" & cboProvider.Text.Trim.Replace("'", "''") & "' AND UniqueNetworkID='" & txtNetwordID.Text.Replace("'", "''") & "'"
            End If
            CLVar.GenTool.ExecuteSQL(SqlComm)
            CLVar.GenTool.CreateAuditHistory("Deleted Record")

            ' The count is taken before the delete so the audit can report it. For example, 12
            ' matching rows give "Deleted 12 when <carrier> was deleted".
            Dim nNo As Int64 = Val(CLVar.GenTool.getSingleValue("Select Count(*)  from generatedmobile where UniqueID='" & txtNetwordID.Text.Trim.Replace("'", "''") & "'"))

            'delete genrated mobile
            SqlComm = "Delete  from generatedmobile where UniqueID='" & txtNetwordID.Text.Trim.Replace("'", "''") & "'"
            CLVar.GenTool.ExecuteSQL(SqlComm)

            ' No extra audit entry is written when no mobile numbers were removed.
            If nNo <> 0 Then
                CLVar.GenTool.CreateAuditHistory("Deleted " & nNo.ToString & " when " & cboProvider.Text & " was deleted")
            End If

            MessageBox.Show("Record deleted successfully", "Success", MessageBoxButtons.OK)
            ResetClearForm()
            grd.FillGrid()
            Me.Text = "Network Providers:: " & grd.RowCount
        Catch ex As Exception
            MessageBox.Show("Error Occured... please try again", "Error Occured")
        End Try
    End Sub

    Private Sub NetworkProviders_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' The grid is filled on Shown rather than on Load, so it loads after the form is
        ' displayed.
        grd.FillGrid()
    End Sub

    Private Sub grd_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd.CellContentClick

    End Sub
End Class
