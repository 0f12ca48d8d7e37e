Imports System.Threading

Public Class CustomBrowser

    Protected _url As String
    Dim html As String = ""

    Public Function GetWebpage(ByVal url As String) As String
        _url = url

        ' WebBrowser is a COM control and needs an STA thread, so the page is loaded on a new
        ' thread; Join blocks the caller until it finishes.
        Dim newThread As New Thread(New ThreadStart(AddressOf GetWebPageWorker))
        newThread.SetApartmentState(ApartmentState.STA)
        newThread.Start()
        newThread.Join()

        Return html
    End Function

    Protected Sub GetWebPageWorker()
        'Create a web browser to use
        Dim InternalWebBrowserThatDoesNotBelongToTheUI As New WebBrowser
        InternalWebBrowserThatDoesNotBelongToTheUI.ScrollBarsEnabled = False
        InternalWebBrowserThatDoesNotBelongToTheUI.ScriptErrorsSuppressed = True

        'Navigate to the page
        InternalWebBrowserThatDoesNotBelongToTheUI.Navigate(_url)

        'wait until the page is loaded or .DocumentText will be empty
        Do Until InternalWebBrowserThatDoesNotBelongToTheUI.ReadyState = WebBrowserReadyState.Complete
            ' Pumps this thread's messages so navigation can progress; without it ReadyState never
            ' reaches Complete.
            Application.DoEvents()
        Loop

        html = InternalWebBrowserThatDoesNotBelongToTheUI.DocumentText
    End Sub

End Class
