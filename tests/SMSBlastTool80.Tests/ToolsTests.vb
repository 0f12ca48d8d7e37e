' Tools menu: GSM providers, mobile generator and its report, duplicate contacts, Mobile Extractor
' (text file and Excel tabs) with Send Bulk SMS and Export 2 Add. book. Confirmations are answered Yes.
Public Class ToolsTests
    Implements IDisposable

    ' A first start, the administrator logged in, the given rows stored, and the form opened as the
    ' menu handlers open it.
    Friend Shared Function Open(Of T As {Form, New})(ParamArray sqls() As String) As T
        FreshDatabase()
        LoginAsAdmin()
        For Each q In sqls : CLVar.GenTool.ExecuteSQL(q) : Next
        Answer = DialogResult.Yes
        Dim f As New T With {.MdiParent = MoreVariables.frmGlobalSMSCenter}
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ' File dialogs are modal: the UI timer types PickPath into the name box and presses Open/Save.
    Friend Shared PickPath As String
    Private Shared WithEvents picker As New Timer With {.Interval = 150, .Enabled = True}
    Private Shared Sub picker_Tick(sender As Object, e As EventArgs) Handles picker.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Visible AndAlso x.GetType().Name = "DialogForm").ToList()
            f.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle <> ComboBoxStyle.DropDownList).Text = PickPath
            f.Controls.OfType(Of Button).First(Function(b) b.Text = "Open" Or b.Text = "Save").PerformClick()
        Next
    End Sub

    Friend Shared Function Last(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T).LastOrDefault()
    End Function

    ' A user's double-click on a row of a grid.
    Friend Shared Sub DoubleClick(g As DataGridView, row As Integer)
        g.CurrentCell = g.Rows(row).Cells(g.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Visible).Index)
        GetType(Control).GetMethod("OnMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0)})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Answer = DialogResult.OK
        For Each f In MoreVariables.frmGlobalSMSCenter.MdiChildren : f.Dispose() : Next
        MoreVariables.frmGlobalSMSCenter.Hide()
    End Sub

    <Fact>
    Public Sub GsmProviderIsSavedUpdatedAndDeletedWithItsNumbers()
        Dim f = Open(Of NetworkProviders)()
        f.cboProvider.Text = "Glo" : f.txtNetwordID.Text = "0805"
        f.btnSave.PerformClick()
        Assert.Equal("0805", Value("select UniqueNetworkID from GSMProviders where Carrier='Glo'"))
        Assert.Equal("Glo", f.grd.Rows(0).Cells(2).Value)
        DoubleClick(f.grd, 0)
        f.txtNetwordID.Text = "0807"
        f.btnSave.PerformClick()
        Assert.Equal("0807", Value("select UniqueNetworkID from GSMProviders where Carrier='Glo'"))
        CLVar.GenTool.ExecuteSQL("insert into generatedmobile (GSM,UniqueID) values ('08071234567','0807')")
        CLVar.GenTool.ExecuteSQL("insert into generatedmobile (GSM,UniqueID) values ('08077654321','0807')")
        DoubleClick(f.grd, 0)
        f.cboProvider.Text = "Glo" : f.txtNetwordID.Text = "0807"
        f.btnDelete.PerformClick()
        Assert.Equal("0", Value("select count(*) from GSMProviders"))
        Assert.Equal("0", Value("select count(*) from generatedmobile"))
        Assert.Equal("1", Value("select count(*) from audit where Activity='Deleted 2 when Glo was deleted'"))
        ' The deleted row's update mode is left: Save stores the provider again as a new row.
        f.cboProvider.Text = "Glo" : f.txtNetwordID.Text = "0807"
        f.btnSave.PerformClick()
        Assert.Equal("1", Value("select count(*) from GSMProviders"))
    End Sub

    <Fact>
    Public Sub GeneratedNumbersAreCopiedToAGroupReportedAndDeleted()
        Dim g = Open(Of Mobile_Generator)("insert into GSMProviders (Carrier,UniqueNetworkID) values ('Glo','0805')")
        g.cboProvider.SelectedIndex = 0 : g.CboNetworkID.SelectedIndex = 0
        g.txtQty.Text = "5"
        g.btnGenerate.PerformClick()
        Assert.Equal("5", Value("select count(distinct GSM) from generatedmobile where UniqueID='0805' and GSM like '0805_______'"))
        g.btnCopy.PerformClick()
        Dim c = Last(Of CopyGeneratedMobile)()
        c.txtGroupname.Text = "Generated"
        c.btnSaveGroup.PerformClick()
        c.cboGroupName.SelectedIndex = 0
        c.btnCopyNow.PerformClick()
        Assert.Equal("5", Value("select count(*) from addressbook a, addressgroup g where a.GroupID=g.TransCode and g.GroupName='Generated'"))
        Assert.Equal("5", Value("select count(*) from generatedmobile where IsInAddressBook=1"))

        Dim r As New MobileDisplayer With {.MdiParent = MoreVariables.frmGlobalSMSCenter}
        r.Show()
        r.cboProvider.SelectedIndex = 0
        r.btnExecute.PerformClick()
        Assert.Equal(5, r.txtBody.Text.Split(","c).Distinct().Count(Function(m) m.Length = 11))

        g.btnDeleteGSM.PerformClick()
        Dim d = Last(Of Delete_GSM)()
        d.cboProvider.SelectedIndex = 0 : d.CboNetworkID.SelectedIndex = 0
        d.btnDelete.PerformClick()
        Assert.Equal("0", Value("select count(*) from generatedmobile"))
        Assert.Equal("1", Value("select count(*) from audit where Activity='Deleted 5 Mobile Numbers from Glo::0805'"))
    End Sub

    <Fact>
    Public Sub DuplicateContactsAreDeletedOneByOneAndAllAtOnce()
        Dim f = Open(Of CheckDuplicate)({"insert into addressgroup (GroupName,UserID,TransCode) values ('Friends',1,'G1')"}.Concat(
            {"A|08011111111", "B|08011111111", "C|08011111111", "D|08022222222", "E|08022222222", "F|08033333333"}.Select(
            Function(c) "insert into addressbook (Surname,Mobile,GroupID,UserID,TransCode) values ('" & c.Replace("|", "','") & "','G1',1,'T" & c(0) & "')")).ToArray())
        f.cboUser.SelectedIndex = 0
        f.btnExecute.PerformClick()
        Assert.Equal("08011111111", f.grd.Rows(0).Cells(3).Value)
        f.btnDelete.PerformClick()
        Last(Of DeleteOnlyDuplicate)().btnDelete.PerformClick()
        Assert.Equal("1", Value("select count(*) from addressbook where Mobile='08011111111'"))
        f.btnExecute.PerformClick()
        f.btnDeleteAll.PerformClick()
        Last(Of DeleteAllDuplicate)().btnDelete.PerformClick()
        Assert.Equal("1", Value("select count(*) from addressbook where Mobile='08022222222'"))
        Assert.Equal("3", Value("select count(*) from addressbook"))
    End Sub

    <Fact>
    Public Sub TextFileNumbersFillTheGridAreSavedAndGoToBulkSms()
        Dim f = Open(Of Mobile_Extractor)("insert into addressgroup (GroupName,UserID,TransCode) values ('Friends',1,'G1')")
        PickPath = Path.Combine(Path.GetTempPath(), "numbers.txt")
        File.WriteAllText(PickPath, "08011111111,08022222222" & vbCrLf & "08033333333")
        f.MainTab.SelectedTab = f.TabPage1
        f.cbotxtGroup.SelectedIndex = 0
        f.txtTextIDName.Text = "Imported"
        f.btnTextImport.PerformClick()
        f.btnFetchText.PerformClick()
        Assert.Equal(3, f.grdText.RowCount)
        Assert.Equal("08033333333", f.grdText.Rows(2).Cells(2).Value)
        f.btnSaveText.PerformClick() ' each contact in the group with a code of its own
        Assert.Equal("3", Value("select count(distinct TransCode) from addressbook where GroupID='G1' and TransCode<>'G1'"))
        f.txtTextColName.Text = "2" : f.txtTextZipName.Text = "234"
        f.btnTextBulksms.PerformClick()
        Assert.Equal("08011111111,08022222222,08033333333", Last(Of Send_SMS)().txtmobile.Text)
    End Sub

    <Fact>
    Public Sub ExcelRowsFillTheGridAndAreSavedIntoTheAddressBook()
        Dim f = Open(Of Mobile_Extractor)()
        PickPath = Path.Combine(Path.GetTempPath(), "contacts.xlsx")
        Dim x As New Microsoft.Office.Interop.Excel.ApplicationClass
        Dim wb = x.Workbooks.Add()
        For Each c In {"1|1|Name", "1|2|Mobile", "2|1|Adaeze Obi", "2|2|08031234567", "3|1|Chinedu Eze", "3|2|08039876543", "4|1|Obi", "4|2|08035551234"}
            Dim p = c.Split("|"c)
            x.Cells(CInt(p(0)), CInt(p(1))) = p(2)
        Next
        wb.SaveAs(PickPath, Nothing, Nothing, Nothing, Nothing, Nothing, Microsoft.Office.Interop.Excel.XlSaveAsAccessMode.xlNoChange, Nothing, Nothing, Nothing, Nothing, Nothing)
        wb.Close()

        f.btnAddExcel.PerformClick()
        f.cboExcelSheet.SelectedIndex = 0
        f.btnFExcel.PerformClick()
        Assert.Equal("08039876543", f.grdExcel.Rows(2).Cells(1).Value)
        Assert.Equal(4, f.grdExcel.RowCount) ' a row each for the header and three contacts, none for the blank row that ends the sheet

        f.btnExcel2Address.PerformClick()
        Dim i = Last(Of Import_To_Address_Book)()
        i.cboName.Text = "1" : i.cboMobile.Text = "2" : i.cboDGN.Text = "Imported" : i.txtODBCZip.Text = "234"
        i.btnSave.PerformClick()
        Last(Of Save_Preview)().btnSave.PerformClick()
        Assert.Equal("3", Value("select count(*) from addressbook a, addressgroup g where a.GroupID=g.TransCode and g.GroupName='Imported'"))
        Assert.Equal("2348039876543", Value("select Mobile from addressbook where Surname='Chinedu Eze'"))
        Assert.Equal("Obi", Value("select Surname from addressbook where Mobile='2348035551234'")) ' a short name is kept
    End Sub
End Class
