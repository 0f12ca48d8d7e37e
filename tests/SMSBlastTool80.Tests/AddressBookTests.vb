' The address book jobs from the main window: groups, contacts, Empty Group, the
' report, picking recipients into Send SMS, blasting to the whole book, drafts.
Public Class AddressBookTests
    Const Hidden As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance

    Friend Shared Function Open(Of T As Form)(menu As ToolStripMenuItem) As T
        menu.PerformClick()
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    ' What a user's click/double-click/Enter reaches: the form's own handler or the grid's.
    Friend Shared Sub Raise(target As Object, handler As String, ParamArray args As Object())
        target.GetType().GetMethod(handler, Hidden).Invoke(target, args)
    End Sub

    Friend Shared Sub DoubleClickRow(g As DataGridView, row As Integer)
        Dim r As Rectangle = g.GetCellDisplayRectangle(2, row, False)
        Dim e As New MouseEventArgs(MouseButtons.Left, 2, r.X + 2, r.Y + 2, 0)
        Raise(g, "OnCellMouseDown", New DataGridViewCellMouseEventArgs(2, row, 2, 2, e))
        Raise(g, "OnMouseDoubleClick", e)
    End Sub

    Private Shared Sub Enter(f As AddressBook, box As TextBox, text As String)
        box.Text = text
        Raise(f, box.Name & "_KeyPress", box, New KeyPressEventArgs(ChrW(13)))
    End Sub

    Private Shared Sub PickGroup(f As AddressBook, name As String)
        f.lstGroup.SelectedItem = name
        Raise(f, "lstGroup_MouseDoubleClick", f.lstGroup, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
    End Sub

    Friend Shared Function NewBook(ParamArray contacts As String()) As AddressBook
        Dim f = Open(Of AddressBook)(MoreVariables.frmGlobalSMSCenter.mnuAddBook)
        f.txtGroup.Text = "Friends" : f.btnSaveGroup.PerformClick()
        f.cboUser.Refresh_SQL(False, "")
        For Each c As String In contacts
            f.cboUser.Text = "Friends"
            f.txtSurname.Text = c.Split(":"c)(0)
            f.NorvinixTextBox1.Text = c.Split(":"c)(1)
            f.btnSave.PerformClick()
        Next
        Return f
    End Function

    <Fact>
    Public Sub GroupsSaveUpdateDelete()
        FreshDatabase() : LoginAsAdmin()
        Dim f = Open(Of AddressBook)(MoreVariables.frmGlobalSMSCenter.mnuAddGroup)
        f.txtGroup.Text = "Friends"
        f.btnSaveGroup.PerformClick()
        Assert.Equal("Friends", Value("select GroupName from addressgroup"))
        PickGroup(f, "Friends")
        f.txtGroup.Text = "Family"
        f.btnUpdateGruop.PerformClick()
        Assert.Equal("Family", Value("select GroupName from addressgroup"))
        PickGroup(f, "Family")
        f.btnDeleteGroup.PerformClick()
        Assert.Equal("0", Value("select count(*) from addressgroup"))
        Assert.Equal("3", Value("select count(*) from uploadtable"))
        f.Dispose()
    End Sub

    ' Deleting a group that has contacts clears them, each queued for the sync as Empty Group does.
    <Fact>
    Public Sub DeletingAGroupClearsItsContacts()
        FreshDatabase() : LoginAsAdmin()
        Dim f = NewBook("Smith:08031111111", "Jones:08032222222")
        Dim codes = Value("select group_concat(TransCode) from addressbook")
        PickGroup(f, "Friends")
        f.btnDeleteGroup.PerformClick()
        Assert.Equal("0", Value("select count(*) from addressbook"))
        Assert.Equal(codes, Value("select group_concat(dbUID) from uploadtable where TableName='addressbook' and DbType=3 and ExtraSQL=''"))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub ContactsSaveRefuseDuplicateUpdateSearchDelete()
        FreshDatabase() : LoginAsAdmin() : Seen.Clear()
        Dim f = NewBook("Smith:08031111111", "Jones:08032222222", "Brown:08031111111")
        Assert.Contains(Seen, Function(s) s.StartsWith("The Mobile Number Is Already Existing"))
        Assert.Equal("2", Value("select count(*) from addressbook"))
        Enter(f, f.txtSurnameSearch, "Smi")
        Assert.Equal("Smith", f.grd.Rows(0).Cells(2).Value)
        DoubleClickRow(f.grd, 0)
        f.txtSurname.Text = "Smythe"
        f.NorvinixDatePicker1.Text = "12/25/1990" ' a month-first date, stored year-first once the box is left
        Raise(f.NorvinixDatePicker1, "OnValidated", EventArgs.Empty)
        f.btnSave.PerformClick()
        Assert.Equal("Smythe", Value("select Surname from addressbook where Mobile='08031111111'"))
        Assert.Equal("1990-12-25", Value("select DOB from addressbook where Mobile='08031111111'"))
        Enter(f, f.txtSearchMobile, "0803222")
        Assert.Equal("Jones", f.grd.Rows(0).Cells(2).Value)
        DoubleClickRow(f.grd, 0)
        f.btnDelete.PerformClick()
        Assert.Equal("Smythe", Value("select group_concat(Surname) from addressbook"))
        f.cboSearchGruop.SelectedItem = "Friends"
        Assert.Equal("Smythe", f.grd.Rows(0).Cells(2).Value)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub ReportListsContactsAndEmptyGroupDeletesThem()
        FreshDatabase() : LoginAsAdmin()
        Dim f = NewBook("Smith:08031111111", "Jones:08032222222")
        f.NorvinixButton2.PerformClick()
        Application.DoEvents()
        Dim r = Application.OpenForms.OfType(Of AdressBookReport)().Last()
        Assert.Equal("Jones", r.grd.Rows(0).Cells(1).Value)
        Assert.Equal("Smith", r.grd.Rows(1).Cells(1).Value)
        r.Dispose()
        f.cboUser.Text = "Friends"
        f.btnEmptyGroup.PerformClick()
        Assert.Equal("0", Value("select count(*) from addressbook"))
        Assert.Equal("1", Value("select count(*) from addressgroup"))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub RecipientsFromAddressBookUsersAndTextFile()
        FreshDatabase() : LoginAsAdmin()
        NewBook("Smith:08031111111", "Jones:08032222222").Dispose()
        CLVar.GenTool.ExecuteSQL("update applicationusers set Mobile='08035555555'")
        Dim s = Open(Of Send_SMS)(MoreVariables.frmGlobalSMSCenter.mnnuBulkSMS)
        s.btnImport.PerformClick()
        Application.DoEvents()
        Dim ai = Application.OpenForms.OfType(Of AddressBookIMport)().Last()
        ai.txtZipCode.Text = "234"
        ai.btnLoad.PerformClick()
        Assert.Equal("2348031111111,2348032222222", s.txtmobile.Text)
        CLVar.GenTool.ExecuteSQL("update addressbook set DOB='1990-03-15' where Surname='Jones'")
        s.btnImport.PerformClick()
        ai = Application.OpenForms.OfType(Of AddressBookIMport)().Last()
        ai.dptbirthday.Text = "1990-03-15"
        ai.btnbirthday.PerformClick() ' the contacts born on that day
        Assert.Equal("08032222222", String.Join(",", ai.grd.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(2).Value)))
        ai.Dispose()
        s.btnImport4rmSystem.PerformClick()
        Dim u = Application.OpenForms.OfType(Of ImportSystemContacts)().Last()
        u.btnView.PerformClick()
        u.btnLoad.PerformClick()
        Assert.Equal("2348035555555", s.txtmobile.Text)
        Dim txt As String = Path.GetTempFileName()
        File.WriteAllText(txt, "08036666666" & vbLf & "08037777777,08038888888")
        Dim t As New Timer With {.Interval = 200, .Enabled = True}
        AddHandler t.Tick, Sub()
                               For Each i In Application.OpenForms.OfType(Of import_text_file)().ToList()
                                   i.GetType().GetField("fp", Hidden).SetValue(i, txt) ' the file the user picked
                                   i.optLines.Checked = True
                                   i.Button1.PerformClick()
                                   i.Button2.PerformClick()
                               Next
                           End Sub
        s.btnLoadText.PerformClick()
        t.Dispose()
        Assert.Equal("08036666666,08037777777,08038888888", s.txtmobile.Text)
        s.Dispose()
    End Sub

    <Fact>
    Public Sub BlastToWholeBookFillsNumbersAndDraftsAreStored()
        FreshDatabase() : LoginAsAdmin()
        NewBook("Smith:08031111111", "Jones:08032222222").Dispose()
        Dim s = Open(Of Send_SMS)(MoreVariables.frmGlobalSMSCenter.BlastMessageToEntireAddressBookToolStripMenuItem)
        Assert.Equal("08031111111,08032222222", s.txtmobile.Text)
        s.txtmsg.Text = "Hello all"
        s.txtName.Text = "Shop"
        s.btnDraft.PerformClick()
        s.btnWaitingApproval.PerformClick()
        Assert.Equal("Draft,Waiting Approval", Value("select group_concat(Status) from (select Status from draft where MessageBody='Hello all' order by Status)"))
        s.Dispose()
    End Sub
End Class
