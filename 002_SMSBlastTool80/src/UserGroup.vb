' A form that saves on F3 through btnSave, fills grd once shown, ticks every check box in
' GroupBox1 when chkSysadm is ticked, and gives txtSysID a six-character ID not yet used as a
' sysID in applicationgroup.
Option Strict On
Public Class UserGroup
    Dim xStaffID As String = ""

    Private Sub UserGroup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F3 Then btnSave.GoSave()
    End Sub

    Private Sub X_Users_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        grd.FillGrid()
    End Sub

    Private Sub chkSysadm_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSysadm.CheckedChanged
        If chkSysadm.Checked = True Then
            ' Kept here and restored below so ticking all boxes leaves chkUserEnabled as it was.
            Dim xchkUserStatus As Boolean = chkUserEnabled.Checked
            Dim rdBtn As New Control
            For Each rdBtn In Me.GroupBox1.Controls
                If TypeOf rdBtn Is CheckBox Then
                    Dim x As CheckBox = CType(rdBtn, CheckBox)
                    x.Checked = True
                End If
            Next rdBtn
            chkUserEnabled.Checked = xchkUserStatus
        End If
    End Sub
    Sub GenSysID()
higher:
        ' The last six characters of a fresh code, e.g. "004217", are compared as Val gives them
        ' (4217); if a row has that sysID, GoTo draws another.
        Dim xStrSysId As String = Microsoft.VisualBasic.Right(CLVar.GenTool.GenerateUniqueCode(), 6)
        If CLVar.GenTool.HasRows("Select sysID from applicationgroup where sysID=" & Val(xStrSysId)) = True Then GoTo higher Else txtSysID.Text = xStrSysId
    End Sub
End Class
