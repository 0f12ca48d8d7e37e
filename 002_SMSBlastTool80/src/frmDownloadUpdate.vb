''' <summary>
''' Shows the update files check4Update found; smsBlastDownloader downloads them.
''' </summary>
Public Class frmDownloadUpdate
End Class
