''' <summary>
''' Shows address book entries in a grid, joined with their group and the user who created them, and
''' filters them by surname prefix, mobile prefix or exact group name. Each filter handler doubles
''' single quotes in its input and passes an AND clause to MakeGruopSearch. That method appends the
''' clause to a fixed join query, refills the grid and updates the caption count. Filters do not
''' combine, because each call replaces the previous clause. The group list is filled on Load, and
''' the unfiltered list appears on Shown.
''' </summary>
Public Class AdressBookReport
    Private Sub txtSurnameSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSurnameSearch.TextChanged
        ' Doubling quotes keeps typed text inside the SQL literal, so O'Neil becomes O''Neil. The
        ' trailing % makes this a prefix match, and empty text matches every row.
        MakeGruopSearch(" AND Surname like'" & Replace(txtSurnameSearch.Text, "'", "''") & "%'")
    End Sub
    Private Sub txtSearchMobile_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchMobile.TextChanged
        MakeGruopSearch(" And addressbook.Mobile like'" & Replace(txtSearchMobile.Text, "'", "''") & "%'")
    End Sub
    Private Sub grd_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles grd.RowsAdded
        Me.Text = "Address Book( " & CStr(grd.RowCount) & " )"
    End Sub
    Private Sub cboSearchGruop_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSearchGruop.SelectedIndexChanged
        MakeGruopSearch(" AND AddressGroup.GroupName='" & Replace(cboSearchGruop.Text, "'", "''") & "'")

    End Sub
    ''' <summary>
    ''' SqlSearch must be empty or start with AND, since it is appended directly after the join
    ''' conditions.
    ''' </summary>
    Private Sub MakeGruopSearch(ByVal SqlSearch As String)
        Dim Sql As String
        Sql = "Select AddressGroup.TransCode as [SN],Surname, Othernames, addressbook.Mobile as Mobile, DOB,EmailAddress,GeneralNote,GroupName,StaffNames as 'Created By' from addressbook,AddressGroup,applicationusers where addressbook.GroupID=AddressGroup.TransCode AND  addressbook.userID=applicationusers.SysID  " & SqlSearch & " Order By Surname"
        ' For both ODBC database types, DOB is passed through concat and labelled 'Date Of Birth'.
        If CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC3_5 OrElse CLVar._TypeOfDatabase = CLVar.DataBaseTypes.db_ODBC5_1 Then
            Sql = "Select AddressGroup.TransCode as [SN],Surname, Othernames,addressbook.Mobile,concat(DOB) as 'Date Of Birth',EmailAddress,GeneralNote,GroupName,StaffNames as 'Created By' from addressbook,AddressGroup,applicationusers where addressbook.GroupID=AddressGroup.TransCode AND  addressbook.userID=applicationusers.SysID  " & SqlSearch & " Order By Surname"
        End If
        grd.CommandText = Sql
        grd.FillGrid()
        ' The caption is set again after the fill so it is correct even when no rows are added.
        Me.Text = "Address Book( " & CStr(grd.RowCount) & " )"

    End Sub
    Private Sub AdressBookReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        cboSearchGruop.Refresh_SQL(False, "")
    End Sub
    Private Sub AdressBookReport_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        MakeGruopSearch("")
    End Sub
End Class
