''' <summary>
''' Displays a local file inside the ObjectBrowser web browser control, with toolbar buttons that
''' hand save, page setup, printing and preview to that control. Callers set File2Load and TitleName
''' before showing the form, because the Shown handler reads the path once. A missing file gets a
''' short message instead of navigation. The caption shows a wait notice until DocumentCompleted
''' replaces it with TitleName.
''' </summary>
Public Class Object_Display

  Private _File2Load As String = ""

  Public Property File2Load() As String
    Get
      Return _File2Load
    End Get
    Set(ByVal value As String)
      _File2Load = value
    End Set
  End Property

  Private _TitleName As String = ""

  Public Property TitleName() As String
    Get
      Return _TitleName
    End Get
    Set(ByVal value As String)
      _TitleName = value
    End Set
  End Property

  Private Sub Object_Display_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

    ' An empty path also fails this check, since File.Exists returns False for it, and the caption
    ' then stays unchanged.
    If Not IO.File.Exists(_File2Load) Then
      ObjectBrowser.DocumentText = "File not available"
      Exit Sub
    End If
    Me.Text = "Document Viewer(Please wait...)"
    ' Navigate returns before loading finishes, so the wait caption remains until
    ' DocumentCompleted; False keeps the document in this window.
    ObjectBrowser.Navigate(_File2Load, False)
  End Sub

  Private Sub ToolSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolSaveAs.Click
    ObjectBrowser.ShowSaveAsDialog()
  End Sub

  Private Sub ToolPageSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolPageSetup.Click
    ObjectBrowser.ShowPageSetupDialog()
  End Sub

  Private Sub PrinterSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrinterSetup.Click
    ObjectBrowser.ShowPrintDialog()
  End Sub

  Private Sub ToolPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolPrintPreview.Click
    ObjectBrowser.ShowPrintPreviewDialog()
  End Sub

  Private Sub ToolPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolPrint.Click
    ObjectBrowser.Print()
  End Sub

  Private Sub ToolClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolClose.Click
    Me.Close()

  End Sub

  Private Sub ObjectBrowser_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles ObjectBrowser.DocumentCompleted
    ' May fire several times for framed pages, each time setting the same caption.
    Me.Text = "Document Viewer( " + _TitleName + " )"
  End Sub

End Class
