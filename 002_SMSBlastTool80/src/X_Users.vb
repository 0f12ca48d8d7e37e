' Maintains user records on a form: when shown, it loads two combo lists and the grid, F3 runs the
' save button's routine, and the group dialog refreshes the class list afterwards. GenSysID keeps
' drawing until it finds a six-character ID not already in applicationusers.
Imports SMS_Blast_Tool_8._0.CLVar

Public Class X_Users
    Dim xStaffID As String = ""

    Private Sub X_Users_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F3 Then
            btnSave.GoSave()
        End If
    End Sub

    Private Sub X_Users_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        cboWaitInMin.Refresh_SQL(False, "")
        cboClass.Refresh_SQL(False, "")
        grd.FillGrid()
        txtFreq.SelectedIndex = 0
    End Sub

    Private Sub RadioMaxSms_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioMaxSms.CheckedChanged
        If RadioMaxSms.Checked = True Then
            txtSmsQty.Text = "0"
        End If
    End Sub

    Private Sub btnShowGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowGroup.Click
        Try
            Dim xUserGp As New UserGroup
            xUserGp.ShowDialog()
            cboClass.Refresh_SQL(False, "")
            ' The filter uses column 1 of the selected grid row, and any exception, such as having
            ' no selected row, is ignored.
            CLVar.FillGrdWhereSQL = " where sysid=" & Val(grd.Rows(grd.SelectedRow).Cells(1).Value)
        Catch ex As Exception

        End Try
    End Sub

    Public Sub GenSysID()
lbkRecheckGenBookRef:
        Dim xText As String = Microsoft.VisualBasic.Right(CLVar.GenTool.GenerateUniqueCode, 6)
        ' The lookup compares numerically through Val, so "004521" is checked as 4521, and a match
        ' jumps back to draw a new code.
        If CLVar.GenTool.HasRows("Select sysID from applicationusers where sysID=" & Val(xText)) = True Then GoTo lbkRecheckGenBookRef
        txtSysID.Text = xText
    End Sub

End Class
