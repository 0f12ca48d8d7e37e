' An About form that, on load, uses an optional image from the global settings folder as its
' background, and on first showing fills its contact link labels from CLVar values. Clicking the
' mobile link copies the number into Send_SMS and shows that form. Clicking the email link opens
' Contact_Us through CLVar.GenTool.LoadForms.
Imports System.IO
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Drawing.Graphics
Public Class AboutTheBox


    Private Sub AboutTheBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If File.Exists(CLVar.GlobalSettingsFolder & "/smsaboutus.jpg") = True Then
            Try

                ' A load failure is swallowed and the designer background stays. The image is
                ' copied so the file is closed and unlocked as soon as it has been read.
                Using img As System.Drawing.Image = System.Drawing.Image.FromFile(CLVar.GlobalSettingsFolder & "/smsaboutus.jpg")
                    Me.BackgroundImage = New System.Drawing.Bitmap(img)
                End Using
                Me.BackgroundImageLayout = ImageLayout.Stretch
            Catch ex As Exception

            End Try

        End If
    End Sub

    Private Sub LinkMobile_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkMobile.LinkClicked
        ' This works on the default Send_SMS instance, so the number is already set in the form
        ' that Show then displays.
        Send_SMS.txtmobile.Text = LinkMobile.Text
        Send_SMS.Show()
    End Sub

    Private Sub LinkEmail_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkEmail.LinkClicked
        CLVar.GenTool.LoadForms(Contact_Us, Nothing)
    End Sub

    ''' <summary>
    ''' Shown runs after Load, so the labels take the CLVar values current at that moment.
    ''' </summary>
    Private Sub AboutTheBox_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        LinkMobile.Text = CLVar.rMobileContacts
        linkCompanyName.Text = CLVar.rCompanyName
        LinkEmail.Text = CLVar.rCompanyEmail
        LinkAddress.Text = CLVar.rCompanyAddress
    End Sub
End Class
