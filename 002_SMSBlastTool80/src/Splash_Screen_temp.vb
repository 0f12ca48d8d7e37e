''' <summary>
''' When the form is first shown, it sets Access as the database type and builds a Jet OLEDB
''' connection string for xsmsblaster.mdb in the startup folder. It then reads the config table
''' through GenTool.DataSetData. Only the first row is used: its columns are taken by position, in
''' SELECT order, into shared globals such as rCompanyName and GlobalDisplayMsg and into four
''' labels. With no rows nothing changes, and any exception is logged with its message and local
''' time.
''' </summary>
Public Class Splash_Screen_temp

#Region "Diclare Global"
    Private Const ervw As Integer = 2
#End Region

    Private Sub Splash_Screen_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        _TypeOfDatabase = DataBaseTypes.db_ACCESS
        GenTool.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "/xsmsblaster.mdb;Jet OLEDB:Database Password=<DATABASE_PASSWORD>"

        Try
            Dim ds As DataSet
            Dim companyname As String
            ds = GenTool.DataSetData("Select rMobileContacts,rCompanyName,rCompanyEmail,rCompanyWebSite,rCompanyAddress,DisplayMsg,ResellerPackage,RegisteredCompanyName from config")

            If ds IsNot Nothing AndAlso ds.Tables(0).Rows.Count > 0 Then
                Dim dr As DataRow = ds.Tables(0).Rows(0)
                rMobileContacts = dr(0).ToString()
                rCompanyName = dr(1).ToString()
                rCompanyEmail = dr(2).ToString()
                rCompanyWebSite = dr(3).ToString()
                rCompanyAddress = dr(4).ToString()
                GlobalDisplayMsg = dr(5).ToString
                ResellerPackage = dr(6).ToString()
                companyname = dr(7).ToString()

                lblCompanyName.Text = rCompanyName
                lblSite.Text = "Site Address : " & rCompanyWebSite
                lblContacts.Text = "Contact(s): " & rMobileContacts
                lblRegisteredTo.Text = "Registered To :" & companyname
                dr = Nothing
            End If

        Catch ex As Exception
            GenTool.SaveInitialError(ex.Message & vbNewLine & Now.ToLocalTime.ToString)
        End Try

    End Sub

End Class
