' Backup and restore, inbox archive, Message Report over draft rows (search, edit, delete, Export To
' Excel) and Account Details' price tiers and calculators. Confirmations are answered Yes.
Public Class ReportTests
    Implements IDisposable

    Private Shared Function Open(Of T As {Form, New})(ParamArray sqls() As String) As T
        Return ToolsTests.Open(Of T)(sqls)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Answer = DialogResult.OK
        For Each f In MoreVariables.frmGlobalSMSCenter.MdiChildren : f.Dispose() : Next
        MoreVariables.frmGlobalSMSCenter.Hide()
    End Sub

    Private Shared Sub SaveDrafts()
        CLVar.GenTool.GoSaveDraftMsg("Hello one", "08011111111", "Shop", "Draft", "D1", "", "1", "B1", "bulk")
        CLVar.GenTool.GoSaveDraftMsg("Hello two", "08022222222", "Shop", "Draft", "D2", "", "1", "B1", "bulk")
    End Sub

    <Fact>
    Public Sub BackupFileRestoresTheDatabase()
        Dim f = Open(Of BackupRestore)("insert into addressgroup (GroupName,UserID,TransCode) values ('Friends',1,'G1')")
        ToolsTests.PickPath = Path.Combine(Path.GetTempPath(), "smsblasttool7.cyc")
        File.Delete(ToolsTests.PickPath)
        f.BackupLoc.Checked = True
        f.btnBackup.PerformClick()
        Assert.Contains("Friends", File.ReadAllText(ToolsTests.PickPath))
        CLVar.GenTool.ExecuteSQL("delete from addressgroup")
        f.RestoreLoc.Checked = True
        f.btnRestore.PerformClick()
        Assert.Equal("Friends", Value("select GroupName from addressgroup where TransCode='G1'"))
        Assert.Equal("1", Value("select count(*) from applicationusers where UserName='sysadm'"))
    End Sub

    <Fact>
    Public Sub InboxMessagesOfAMobileAreArchived()
        Dim f = Open(Of MessageArchive)({"08011111111", "08011111111", "08022222222"}.Select(Function(m, i) _
            "insert into intbound (Message,Mobile,transCode,DateSent,TimeSent) values ('vote " & i & "','" & m & "','I" & i & "',getdate(),getdate())").ToArray())
        f.txtSearchMobile.Text = "08011111111"
        f.btnExecute.PerformClick()
        Assert.Equal("vote 1", f.grd.Rows(1).Cells(1).Value)
        f.btnArchive.PerformClick()
        Assert.Equal("2", Value("select count(*) from intboundtemp where Mobile='08011111111'"))
        Assert.Equal("08022222222", Value("select Mobile from intbound"))
    End Sub

    <Fact>
    Public Sub MessageReportFindsDeletesAndEditsDrafts()
        Dim f = Open(Of MessageReport)()
        SaveDrafts()
        f.cboProvider.Text = "Draft"
        f.btnExecute.PerformClick()
        Assert.Equal("Hello two", f.grd.Rows(1).Cells(4).Value)
        f.DeleteMsg.PerformClick()
        Assert.Equal("1", Value("select count(*) from draft"))
        Assert.Equal("Hello two", f.grd.Rows(0).Cells(4).Value)
        f.ResendMsg.PerformClick()
        Dim s = ToolsTests.Last(Of Send_SMS)()
        Assert.Equal("08022222222", s.txtmobile.Text)
        Assert.Equal("Hello two", s.txtmsg.Text)
    End Sub

    ' A recharge card message ("Enter amount to recharge, receipt: e-mail unit") goes back into
    ' Send Recharge Card's cells, from Edit Current Message and from Edit Current Batch alike.
    <Fact>
    Public Sub MessageReportEditsARechargeCardMessageIntoItsCells()
        For Each batch In {False, True}
            Dim f = Open(Of MessageReport)()
            CLVar.GenTool.GoSaveDraftMsg("Enter 1234-5678 to recharge, receipt: ade@acme.example 100", "08033333333", "Shop", "fail", "R1", "", "Text", "B2", "rechargecard")
            f.cboProvider.Text = "fail"
            f.btnExecute.PerformClick()
            If batch Then f.mnuEditBybatch.PerformClick() Else f.ResendMsg.PerformClick()
            Dim r = ToolsTests.Last(Of Send_Recharge_Card)()
            Assert.Equal({"08033333333", "1234-5678", "100", "ade@acme.example"}, r.grd.Rows(0).Cells.Cast(Of DataGridViewCell).Take(4).Select(Function(c) Trim(Convert.ToString(c.Value))))
            r.Dispose()
        Next
    End Sub

    <Fact>
    Public Sub MessageReportExportsItsRowsToAWorkbook()
        Dim f = Open(Of MessageReport)()
        SaveDrafts()
        f.btnExecute.PerformClick()
        Dim docs = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        Dim before = Directory.GetFiles(docs, "Book*.xlsx")
        f.mnuexport2Excel.PerformClick()
        Dim book = Directory.GetFiles(docs, "Book*.xlsx").Except(before).Single()
        Dim x As New Microsoft.Office.Interop.Excel.ApplicationClass
        Dim ws = x.Workbooks.Open(book).ActiveSheet
        Assert.Equal("MessageBody", ws.Cells(1, 5).Value)
        For r = 0 To 1
            Assert.Equal(f.grd.Rows(r).Cells(2).Value, ws.Cells(r + 2, 3).Value)
            Assert.Equal(f.grd.Rows(r).Cells(4).Value, ws.Cells(r + 2, 5).Value)
        Next
        Assert.Null(ws.Cells(4, 1).Value)
        File.Delete(book)
    End Sub

    <Fact>
    Public Sub PriceAndAmountCalculatorsUseEveryTierShown()
        ' The price table comes from the web service stand-in (tiers 1-100 at 2, 101-500 at 1.5, above at 1).
        Dim f = Open(Of Account_Information)()
        Dim t = Now.AddSeconds(30)
        Do Until f.grd.RowCount = 3 AndAlso f.btnCalculate.Enabled OrElse Now > t : Application.DoEvents() : Threading.Thread.Sleep(50) : Loop
        Assert.Equal({"NGN 2", "NGN 1.5", "NGN 1"}, f.grd.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).Value))
        Assert.Equal("Above 501", f.grd.Rows(2).Cells(0).Value)
        f.txtCalculate.Text = "250"
        f.btnCalculate.PerformClick()
        Assert.StartsWith("To Purchase 250 sms , you will pay NGN375.00", f.lblResult.Text)
        f.txtCalculate.Text = "600"
        f.btnCalculate.PerformClick()
        Assert.StartsWith("To Purchase 600 sms , you will pay NGN600.00", f.lblResult.Text)
        f.txtSMSAmt.Text = "300"
        f.btnSMSAmt.PerformClick()
        Assert.StartsWith("With NGN300 you can purchase  200 sms", f.lblResult.Text)
    End Sub
End Class
