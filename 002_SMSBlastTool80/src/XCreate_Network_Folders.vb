''' <summary>
''' Creates a fixed set of remote folders under a network address with stored credentials, then
''' copies the local xhelp folder there. When the form is shown, four folder names fill lstName.
''' btnCreate_Click walks that list, creating each folder through CreateFolder while advancing a
''' progress bar. NetAddress, Username and Password must be set before the button is clicked.
''' </summary>
Public Class XCreate_Network_Folders
#Region "ENUM"
    Public Enum OptionPut
        NetworkLAN = 0
        NetworkSMTP = 2
    End Enum
#End Region
#Region "Property Procedure"
    Public Property NetAddress() As String
        Get
            Return _NetAddress
        End Get
        Set(ByVal value As String)
            _NetAddress = value
        End Set
    End Property
    Public Property Username() As String
        Get
            Return _Username
        End Get
        Set(ByVal value As String)
            _Username = value
        End Set
    End Property
    Public Property Password() As String
        Get
            Return _Password
        End Get
        Set(ByVal value As String)
            _Password = value
        End Set
    End Property
#End Region
#Region "Declarations"
    Private _NetAddress As String = ""
    Private _Username As String = ""
    Private _Password As String = ""
#End Region
#Region "ContolEventProcedures"
    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        ' Kept so the Finally block can reset CLVar.FTPLANAddress to the plain address, whether
        ' the copy succeeds or fails.
        Dim mynet As String = _NetAddress
        Try

            Me.PBar.Visible = True

            For j As Long = 0 To Me.lstName.Items.Count - 1
                CLVar.GenTool.Docountering(Me.PBar, Nothing, Me.lstName.Items.Count - 1, j)
                Me.CreateFolder(Me.lstName.Items(j))
                ' Lets the progress bar repaint between folder creations on the UI thread.
                Application.DoEvents()
            Next
            Me.PBar.Visible = False
            ' The shared address gets a /xhelp suffix only for the copy call that follows.
            CLVar.FTPLANAddress = _NetAddress & "/xhelp"
            CLVar.GentoolWebClient.DoCopyxHelp(Application.StartupPath & "\" & "xhelp")
            MessageBox.Show("Network folders created successfully, You may check manually before normal operation", "Success", MessageBoxButtons.OK)
        Catch ex As Exception
            ' Any failure ends the loop, so later folders are skipped and no success message
            ' appears.
            CLVar.GrabError(ex.Message, Me.Text & "::: btnCreate_Click()")

        Finally
            CLVar.FTPLANAddress = mynet
        End Try


    End Sub
#End Region
#Region "CustomProcedures"
    Private Sub CreateFolder(ByVal FolderName As String, Optional ByVal SubFoldername As String = "")
        ' With an address of X, "a" alone gives X/a; "a" with a subfolder "b" gives X/a/b.
        If SubFoldername = "" Then
            CLVar.GentoolWebClient.CreateFTPDirectory(Me._NetAddress & "/" & FolderName, Me._Username, Me._Password)
        Else
            CLVar.GentoolWebClient.CreateFTPDirectory(Me._NetAddress & "/" & FolderName & "/" & SubFoldername, Me._Username, Me._Password)
        End If
    End Sub

#End Region


    Private Sub XCreate_Network_Folders_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        lstName.Items.Add("emailfiles")
        lstName.Items.Add("serverfiles")
        lstName.Items.Add("clientfiles")
        lstName.Items.Add("xhelp")
    End Sub
End Class
