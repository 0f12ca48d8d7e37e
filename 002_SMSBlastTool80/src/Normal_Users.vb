''' <summary>
''' The X_Users screen for a user without system-configuration rights: it lists only the user's
''' own record and leaves rights, group, quota, new and delete alone.
''' </summary>
Public Class Normal_Users

    Private Sub Normal_Users_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Every tagged column is listed, so an update writes the unchanged rights back as they were.
        grd.CommandText = "Select sysID as SN,sysID,UserName,UserPassword,StaffNames,GroupID,RecordStatus,SMSRight,EmailRight,Export2ExcelRight,AutoSwitchTime,QtySms,Frequency,MaxQty,LimitedQty,NoAutoRefill,Email,Mobile,Address,Designation,UserID from applicationusers where sysID=" & CLVar.UserID.ToString
        grd.FillGrid()
        For Each c As Control In New Control() {btnDelete, NorvinixButton2, btnShowGroup, cboClass, GroupBox4, chkUserEnabled, chkSMS, NorvinixCheckBox1, NorvinixCheckBox2}
            c.Enabled = False
        Next
    End Sub
End Class
