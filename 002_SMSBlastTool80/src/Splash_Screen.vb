' Fills the splash form when it is first shown. It runs GenTool's connection setup and sets an
' optional stretched background image from the startup folder. It then reads the first config row
' into shared globals and four labels, and logs any failure through GenTool.SaveInitialError.
Imports System.IO

Public NotInheritable Class Splash_Screen
    
#Region "Diclare Global"
    Private Const ervw As Integer = 2
#End Region

    Private Sub Splash_Screen_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' Runs before the config query below, so GenTool is set up before DataSetData is called.
        GenTool.setRealConnectionString()

        ' The image is optional; if it is missing or fails to load, the form keeps its default
        ' background.
        If System.IO.File.Exists(Application.StartupPath & "/smssplash.jpg") Then
            Try
                Me.BackgroundImage = Image.FromFile(Application.StartupPath & "/smssplash.jpg")
                Me.BackgroundImageLayout = ImageLayout.Stretch
            Catch ex As Exception

            End Try
        End If

        Try
            Dim ds As DataSet
            Dim companyname As String
            Dim dr As DataRow
            ds = GenTool.DataSetData("Select rMobileContacts,rCompanyName,rCompanyEmail,rCompanyWebSite,rCompanyAddress,DisplayMsg,ResellerPackage,RegisteredCompanyName from config")

            ' Only the first row is read; with no rows, the labels and globals stay unchanged.
            If ds IsNot Nothing AndAlso ds.Tables(0).Rows.Count > 0 Then
                dr = ds.Tables(0).Rows(0)
                ' Columns are read by position in SELECT order, so reordering the query shifts
                ' every value.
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
            ' The form still shows after an error; only the message and local time are logged.
            GenTool.SaveInitialError(ex.Message & vbNewLine & Now.ToLocalTime.ToString)
        End Try

    End Sub

End Class
