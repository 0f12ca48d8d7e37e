''' <summary>
''' A form that shows a single web address in an embedded browser with back, forward, refresh and
''' stop buttons. Callers set the address, caption text and ShowAddress before showing it. The form
''' navigates once when shown, and each finished page rebuilds the window caption. The button
''' handlers discard any exception.
''' </summary>
Public Class GeneralWebDisplay

    Dim _SiteName As String = ""
    Dim _TextObjectMenu As String = "Currency Converter"
    Dim _ShowAddress As Boolean = True
    Public Property TextObjectMenu() As String
        Get
            Return _TextObjectMenu
        End Get
        Set(ByVal value As String)
            _TextObjectMenu = value
        End Set
    End Property
    Public Property WebAddress() As String
        Get
            Return _SiteName
        End Get
        Set(ByVal value As String)
            _SiteName = value
        End Set
    End Property
    Public Property ShowAddress() As Boolean
        Get
            Return _ShowAddress
        End Get
        Set(ByVal value As Boolean)
            _ShowAddress = value
        End Set
    End Property
    Private Sub Currency_Converter_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Reads _SiteName only here, so WebAddress must be set before the form is shown; the False
        ' keeps the page in this control.
        Web1.Navigate(_SiteName, False)
    End Sub

    Private Sub Web1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles Web1.DocumentCompleted
        If _ShowAddress Then
            ' With the default text and address "x" this gives "Currency Converter(x)", with no
            ' space. It always shows the starting address, even after Back or Forward.
            Me.Text = _TextObjectMenu & "(" & _SiteName & ")"
        Else
            Me.Text = _TextObjectMenu
        End If
    End Sub

    Private Sub barForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles barForward.Click
        Try
            ' GoForward returns whether it moved, so the button disables itself when no later page
            ' exists; only Refresh or Stop turn it back on.
            barForward.Enabled = Web1.GoForward()
        Catch ex As Exception

        End Try
       
    End Sub

    Private Sub barBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles barBack.Click
        Try
            barBack.Enabled = Web1.GoBack()
        Catch ex As Exception

        End Try
    End Sub


    Private Sub barRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles barRefresh.Click
        Try
            Web1.Refresh()
            ' Re-syncs both buttons with the browser's history.
            barBack.Enabled = Web1.CanGoBack
            barForward.Enabled = Web1.CanGoForward
        Catch ex As Exception

        End Try
    End Sub

    Private Sub barStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles barStop.Click
        Try
            Web1.Stop()
            barBack.Enabled = Web1.CanGoBack
            barForward.Enabled = Web1.CanGoForward
        Catch ex As Exception

        End Try
    End Sub
End Class
