' The updater (TransportFiles.exe) run as a user's machine runs it: in a program folder with newversion\.
Public Class UpdaterTests
    <Fact>
    Public Sub NewVersionReplacesProgramFileAndKeepsOldOne()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "updater" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(dir, "newversion"))
        Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TransportFiles.exe")
        File.Copy(exe, Path.Combine(dir, "TransportFiles.exe"))
        File.WriteAllText(Path.Combine(dir, "program.txt"), "old")
        File.WriteAllText(Path.Combine(dir, "newversion", "program.txt"), "new")

        Dim psi As New ProcessStartInfo("mono", """" & Path.Combine(dir, "TransportFiles.exe") & """")
        psi.WorkingDirectory = dir
        psi.UseShellExecute = False
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        Using p As Process = Process.Start(psi)
            Assert.True(p.WaitForExit(60000), "the updater did not exit")
        End Using

        Assert.Equal("new", File.ReadAllText(Path.Combine(dir, "program.txt")))
        Assert.False(File.Exists(Path.Combine(dir, "newversion", "program.txt")))
        Dim kept As String() = Directory.GetFiles(Path.Combine(dir, "preversion"), "*--program.txt")
        Assert.Single(kept)
        Assert.Equal("old", File.ReadAllText(kept(0)))
        Directory.Delete(dir, True)
    End Sub

    <Fact>
    Public Sub FileThatCannotBeReplacedEndsTheRunWithAFailureAndStaysForTheNextRun()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "updater" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(dir, "newversion"))
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TransportFiles.exe"), Path.Combine(dir, "TransportFiles.exe"))
        ' The program file is a link into a missing folder: it cannot be written, as a locked file cannot.
        Process.Start("ln", "-s /nonexistent/program.txt """ & Path.Combine(dir, "program.txt") & """").WaitForExit()
        File.WriteAllText(Path.Combine(dir, "newversion", "program.txt"), "new")

        Dim psi As New ProcessStartInfo("mono", """" & Path.Combine(dir, "TransportFiles.exe") & """")
        psi.WorkingDirectory = dir
        psi.UseShellExecute = False
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        Using p As Process = Process.Start(psi)
            Assert.True(p.WaitForExit(60000), "the updater did not exit")
            Assert.Equal(1, p.ExitCode)
        End Using

        Assert.Equal("new", File.ReadAllText(Path.Combine(dir, "newversion", "program.txt")))
        Directory.Delete(dir, True)
    End Sub
End Class
