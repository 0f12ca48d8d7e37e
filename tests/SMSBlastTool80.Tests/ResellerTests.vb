' Reseller package jobs against the web-service stand-in (see WebServiceTests): the package costs credit there,
' which only the test's own payment (POST /test/credit) gives.
Public Class ResellerTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        WebServiceTests.Cleanup()
    End Sub

    ' A registered account that buys a reseller package through Tools->Reseller Package->New Registration.
    Private Shared Function Reseller(ByVal pay As Boolean) As NewReseller
        WebServiceTests.Registered()
        If pay Then WebServiceTests.GiveCredit(1100) ' the test pays for the package (1000 units)
        Answer = DialogResult.Yes
        Dim f = WebServiceTests.Opened(Of NewReseller)()
        f.txtCompName.Text = "Resell Co" : f.txtWebsite.Text = "resell.example" : f.txtemail.Text = "sales@resell.example"
        f.txtMobile.Text = "08039999999" : f.txtCompanyAddress.Text = "1 Road" : f.txtRellerusername.Text = "r" & CLVar.UniqueCode
        f.txtPassword.Text = "rpass1" : f.txtPasswordRetry.Text = "rpass1" : f.txtBankName.Text = "Bank" : f.txtBankBranch.Text = "Main"
        f.txtAccountName.Text = "Resell Co" : f.txtAcountNumber.Text = "0123" : f.txtCurSymbol.Text = "NGN" : f.txtPayNotice.Text = "Pay to the bank"
        For i = 0 To f.grd.RowCount - 1 : f.grd.Rows(i).Cells(1).Value = (5 - i / 5).ToString() : Next
        ' The splash and About Us pictures, encoded as the form's picture buttons encode a chosen file.
        Using b As New Bitmap(8, 8), ms As New MemoryStream
            b.Save(ms, Imaging.ImageFormat.Jpeg) : f.txtSplashScreen.Text = Convert.ToBase64String(ms.ToArray()) : f.txtAboutUS.Text = f.txtSplashScreen.Text
        End Using
        f.btnUpload.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub NewRegistrationIsChargedThenModified()
        Dim f = Reseller(False)
        Assert.StartsWith("You have insufficient account balance,you will be charged 1000", Seen.Last())
        f.grd.Rows(3).Cells(1).Value = "" ' a price emptied after a try: the earlier tiers are not sent
        f.btnUpload.PerformClick()
        Assert.Equal("Amount/Quantity generation was not successful", Seen.Last())
        f = Reseller(True)
        Assert.Equal("Your reseller's acount was created successfully", Seen.Last())
        Assert.Equal("Between 1 To 1,000", f.grd.Rows(0).Cells(0).Value) ' the tiers are labelled for the next entry
        Assert.Equal("Resell Co", Value("select rCompanyName from config"))
        Assert.NotEqual("", CLVar.ResellerPackage.ToString())

        Dim m = WebServiceTests.Opened(Of EditReseller)()
        m.txtRellerusername.Text = "r" & CLVar.UniqueCode : m.txtPassword.Text = "rpass1"
        m.btnDisplay.PerformClick() ' Retrieve shows the downloaded pictures and fills the price grid
        Assert.Equal("Bank", m.txtBankName.Text)
        Assert.NotNull(m.picSplashScreen.BackgroundImage)
        Assert.Equal(Enumerable.Range(0, 10).Select(Function(i) (5 - i / 5).ToString()), m.grd.Rows.Cast(Of DataGridViewRow).Take(10).Select(Function(r) CStr(r.Cells(1).Value))) ' each tier's price in its own row
        m.txtCompName.Text = "Resell Two" : m.txtNewPassword.Text = "rpass1" : m.txtRetryNewPassword.Text = "rpass1"
        m.btnUpload.PerformClick()
        Assert.Equal("Your reseller's acount was modified successfully", Seen.Last())
        Assert.Equal("Resell Two", Value("select rCompanyName from config"))
    End Sub

    ' Point A Client To Your Account, then Client Manager: Client Management, Credit Management, Make Announcement.
    <Fact>
    Public Sub ClientIsPointedToTheResellerAndManaged()
        WebServiceTests.Registered()
        Dim client = CLVar.UniqueCode
        Reseller(True)
        Dim p = WebServiceTests.Opened(Of NewClient4Reseller)()
        p.txtRUsername.Text = "r" & CLVar.UniqueCode : p.txtRPassword.Text = "rpass1" : p.txtCUniqueCode.Text = client
        p.btnConnect.PerformClick()
        Assert.Equal("The client was moved to your account", Seen.Last())

        Dim t = WebServiceTests.Opened(Of ResellerTunner)()
        t.btnClientMgt.PerformClick()
        Dim c = Application.OpenForms.OfType(Of Reseller_Clients).Last()
        c.btnNewClient.PerformClick()
        Assert.Equal("Acme", Value("select CompanyName from resellerclients where UniqueCode='" & client & "'"))
        Assert.Equal(1, c.grd.RowCount)
        ToolsTests.DoubleClick(c.grd, 0) ' recharge the client from its row
        Dim d = Application.OpenForms.OfType(Of ResellerRecharge).Last()
        Assert.Equal("Acme", d.txtCCompanyName.Text)
        d.Close()

        t.btnCreditMgt.PerformClick()
        Dim r = Application.OpenForms.OfType(Of ResellerRecharge).Last()
        r.txtRUsername.Text = "r" & CLVar.UniqueCode : r.txtRPassword.Text = "rpass1" : r.cboCCode.Text = client : r.txtSMSQTY.Text = "150"
        r.btnConnect.PerformClick()
        Assert.StartsWith("SERVER RETURNS~~~Insufficient credit: this transfer needs 150", Seen.Last())
        r.txtSMSQTY.Text = "40"
        r.btnConnect.PerformClick()
        Assert.Equal("Transfer was successful,update was successful", Seen.Last())

        t.btnAnnounceMent.PerformClick()
        Dim a = Application.OpenForms.OfType(Of MakeAnnoucement).Last()
        ToolsTests.DoubleClick(a.grd, 0)
        Dim g = Application.OpenForms.OfType(Of getsetannoucement).Last()
        g.btnEdit.PerformClick()
        Assert.Equal("40", g.lblsmsbase.Text)
        g.txtAnnouce.Text = "Prices go down" : g.chkStatus.Checked = False
        g.btnSave.PerformClick()
        Assert.Equal("Data was uploaded successfully", Seen.Last())
        g.btnEdit.PerformClick()
        Assert.Equal("Company Is Dormant", g.chkStatus.Text)
        g.Dispose()
    End Sub
    ' Account Details shows the reseller's live price list and bank details and prices a purchase.
    <Fact>
    Public Sub AccountDetailsPricesFromTheResellersList()
        Reseller(True)
        Dim a = WebServiceTests.Opened(Of Account_Information)()
        Assert.True(WaitFor(Function() a.Text = "Connection was successful,you are viewing live price" AndAlso a.btnCalculate.Enabled), a.Text)
        Assert.Contains("Bank Name: Bank", a.lblBankD.Text)
        a.txtCalculate.Text = "500"
        a.btnCalculate.PerformClick()
        Assert.StartsWith("To Purchase 500 sms , you will pay NGN2,500.00", a.lblResult.Text)
    End Sub
End Class
