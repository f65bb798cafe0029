Imports System.IO

Public Class UninstallTests

    <Fact>
    Public Sub UninstallStartsTheScriptAndExits()
        Dim log As String = Path.GetTempFileName()
        Dim start As New ProcessStartInfo(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Uninstall.exe"))
        start.UseShellExecute = False
        ' Puts the stubs' bin folder ahead of the inherited PATH, so programs that Uninstall.exe
        ' starts are found there first.
        start.EnvironmentVariables("PATH") = Folder("bin") & ":" & Environment.GetEnvironmentVariable("PATH")
        start.EnvironmentVariables("STUB_LOG") = log
        Dim uninstall As Process = Process.Start(start)
        Assert.True(uninstall.WaitForExit(30000))
        Assert.Equal(0, uninstall.ExitCode)
        ' Reported polls the log for up to five seconds, because the script may write after
        ' Uninstall.exe exits.
        Assert.Contains("uninstall script stand-in: ran", Reported(log, "uninstall script stand-in: ran"))
    End Sub
End Class
