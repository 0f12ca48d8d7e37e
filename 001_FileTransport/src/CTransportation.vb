' A hidden form that, once its timer fires, copies the files found in the newversion subfolder
' into the startup folder and deletes each source after its copy succeeds. Before each file is
' overwritten, the current copy is saved into the preversion subfolder under a generated prefix.
' Timer1_Tick runs CopyNow once, and the form disposes itself when the run ends.
Imports System.IO


Public Class CTransportation
    Private startFolder As String = Application.StartupPath + "\newversion"
    Private destfolder As String = Application.StartupPath
    Private Sub CopyNow(ByVal fPath As String)
        Try
            Dim filecollection() As String = Directory.GetFiles(fPath)
            Dim UniqueCode As String = GenerateUniqueCode()
            Dim FileName As String = ""
            Directory.CreateDirectory(destfolder + "\preversion")
            For index As Integer = 0 To filecollection.Length - 1
                FileName = Path.GetFileName(filecollection(index))
                Try
                    ' A failed backup is ignored, e.g. when the startup folder has no file of that
                    ' name yet, so the new file is still installed.
                    File.Copy((destfolder + "\") & FileName, destfolder + "\preversion\" & UniqueCode & "--" & FileName, True)
                Catch ex As System.Exception

                End Try
                Try
                    File.Copy((startFolder + "\") & FileName, (destfolder + "\") & FileName, True)
                    File.Delete((startFolder + "\") & FileName)
                Catch ex As System.Exception
                    ' The updater runs unattended after the main window closes, so no message is
                    ' shown: the run ends with a failure code and the file stays in newversion\
                    ' to be applied by the next run.
                    Environment.ExitCode = 1
                    Exit For
                End Try
            Next
        Catch ex As System.Exception
        Finally
            ' Runs on success, on the per-file failure exit, and when GetFiles throws because
            ' newversion is missing.
            Me.Dispose()
        End Try
    End Sub

    Private Sub CTransportation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Visible = False
    End Sub

    Private Sub CTransportation_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.Visible = False
    End Sub

    Public Function GenerateUniqueCode() As String
        Dim UniqueCode As String = ""
        Dim seed As New Random
        Dim number As Long = seed.Next()
        Dim dTime As DateTime = Now()
        ' Adds the Integer date parts to a Long random number, e.g. parts summing to 2042 plus 100
        ' gives "2142".
        UniqueCode = (dTime.Millisecond + dTime.Second + dTime.Minute + dTime.Day + dTime.Month + dTime.Year + number).ToString()
        Return UniqueCode
    End Function

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stopping the timer before copying keeps later ticks from starting a second copy.
        Timer1.Enabled = False
        Timer1.Stop()
        CopyNow(startFolder)
    End Sub
End Class
