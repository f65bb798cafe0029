Imports System.IO
Imports System.Threading
Imports Microsoft.Win32

''' <summary>
''' Starts sbs through its own entry point on an STA thread, against a fresh copy of the stub registry,
''' and drives the windows it opens. Tests in one class run one at a time.
''' </summary>
Public Class SbsTests

    Shared ReadOnly StubLog As String = Path.GetTempFileName()

    Shared Sub New()
        Dim registry As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        My.Computer.FileSystem.CopyDirectory(Folder("registry"), registry)
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", registry)
        Environment.SetEnvironmentVariable("PATH", Folder("bin") & ":" & Environment.GetEnvironmentVariable("PATH"))
        Environment.SetEnvironmentVariable("STUB_LOG", StubLog)
    End Sub

    Private Shared Function Sbt() As RegistryKey
        Return Registry.LocalMachine.CreateSubKey("Software\sbt")
    End Function

    ''' <summary>
    ''' Runs Startup's Sub main as the program starts it, takes the given steps while it runs, then ends
    ''' its message loop and waits for it to return.
    ''' </summary>
    Private Shared Sub Launch(ByVal arch As String, ByVal count As String, ByVal steps As Action)
        ' Mono keeps one key object per path as written, so the key is named as Splash names it.
        Registry.LocalMachine.CreateSubKey("SYSTEM\CurrentControlSet\Control\Session Manager\Environment").SetValue("PROCESSOR_ARCHITECTURE", arch)
        If count Is Nothing Then Sbt().DeleteValue("timesrun", False) Else Sbt().SetValue("timesrun", count)
        ' Startup counts its launches in a module field that a new process starts at zero.
        GetType(sbs.Form1).Assembly.GetType("sbs.Startup").GetField("intBtnClkCount", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, 0)
        Dim failure As Exception = Nothing
        Dim main As New Thread(Sub()
                                   Try
                                       GetType(sbs.Form1).Assembly.EntryPoint.Invoke(Nothing, Nothing)
                                   Catch ex As Exception
                                       failure = ex
                                   End Try
                               End Sub)
        main.SetApartmentState(ApartmentState.STA)
        main.Start()
        Try
            steps()
        Finally
            For i As Integer = 1 To 300
                If main.Join(100) Then Exit For
                Dim live As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.IsHandleCreated)
                If live IsNot Nothing Then live.BeginInvoke(Sub() Application.Exit())
            Next
        End Try
        Assert.False(main.IsAlive, "main did not return")
        If failure IsNot Nothing Then Throw failure
    End Sub

    ''' <summary>Waits for a visible window whose class has the given name.</summary>
    Private Shared Function WaitFor(ByVal name As String) As Form
        For i As Integer = 1 To 200
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                If f.GetType().Name = name AndAlso f.Visible Then Return f
            Next
            Thread.Sleep(50)
        Next
        Throw New TimeoutException("no visible " & name)
    End Function

    ''' <summary>
    ''' Returns what the splash's Label3 shows once its Load has run, that is, when the given window
    ''' follows it: the splash turns visible before its Load ends.
    ''' </summary>
    Private Shared Function SplashText(ByVal window As String) As String
        Dim label As Control = WaitFor("Splash").Controls.Find("Label3", True)(0)
        WaitFor(window)
        Return label.Text
    End Function

    Private Shared Sub Click(ByVal form As Form, Optional ByVal button As String = "Button1")
        form.Invoke(Sub() CType(form.Controls.Find(button, True)(0), Button).PerformClick())
    End Sub

    Private Shared Sub CheckLaunch(ByVal count As String, ByVal uses As String, ByVal window As String, ByVal stored As String)
        Launch("x86", count, Sub()
                                 Assert.Equal(uses, SplashText(window))
                                 Assert.Equal(stored, Sbt().GetValue("timesrun"))
                             End Sub)
    End Sub

    <Theory>
    <InlineData(Nothing, "You have 30 uses left!", "Form1", "2")>
    <InlineData("5", "You have 26 uses left!", "Form1", "6")>
    Public Sub LaunchDuringTrialCountsAndOpensMainWindow(ByVal count As String, ByVal uses As String, ByVal window As String, ByVal stored As String)
        CheckLaunch(count, uses, window, stored)
    End Sub

    <Theory>
    <InlineData("30", "You have 1 use left!", "Form1", "31")>
    <InlineData("31", "Trial period has expired", "order", "31")>
    Public Sub TrialExpiresAfterThirtyLaunches(ByVal count As String, ByVal uses As String, ByVal window As String, ByVal stored As String)
        CheckLaunch(count, uses, window, stored)
    End Sub

    <Fact>
    Public Sub SplashRefuses64BitAndLeavesOtherArchitecturesBlank()
        ' A 64-bit system ends the whole process, so sbs runs apart from the tests, in its own registry
        ' store holding the value as Windows writes it.
        Dim store As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim environment As String = Path.Combine(store, "LocalMachine", "system", "currentcontrolset", "control", "session manager", "environment")
        Directory.CreateDirectory(environment)
        File.WriteAllText(Path.Combine(environment, "values.xml"), "<values><value name=""PROCESSOR_ARCHITECTURE"" type=""string"">AMD64</value></values>")
        Dim start As New ProcessStartInfo(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sbs.exe"))
        start.UseShellExecute = False
        start.EnvironmentVariables("MONO_REGISTRY_PATH") = store
        Dim sbs As Process = Process.Start(start)
        Try
            Assert.Equal(0, Xdotool("search --sync --onlyvisible --name ^OK$"))
            Assert.Equal(1, Xdotool("search --onlyvisible --name ""^Start Button Shortcuts $"""))
            Assert.Equal(0, Xdotool("search --onlyvisible --name ^OK$ mousemove --window %1 5 5 click 1"))
            Assert.True(sbs.WaitForExit(10000), "sbs went on after the 64-bit message")
            Assert.False(Directory.Exists(Path.Combine(store, "LocalMachine", "software")), "a launch was counted")
        Finally
            If Not sbs.HasExited Then sbs.Kill()
        End Try
        Launch("IA64", "5", Sub() Assert.Equal("", SplashText("Form1")))
    End Sub

    ''' <summary>Runs xdotool on the tests' display; returns its exit code, or -1 after 30 seconds.</summary>
    Private Shared Function Xdotool(ByVal arguments As String) As Integer
        Dim start As New ProcessStartInfo("xdotool", arguments)
        start.UseShellExecute = False
        Dim tool As Process = Process.Start(start)
        If Not tool.WaitForExit(30000) Then tool.Kill() : Return -1
        Return tool.ExitCode
    End Function

    <Fact>
    Public Sub TurnOffAsksAndRunsShutdown()
        Launch("x86", Nothing, Sub()
                                   Dim mainForm As Form = WaitFor("Form1")
                                   Click(mainForm)
                                   Dim turnoff As Form = WaitFor("Turnoff")
                                   Assert.False(mainForm.Visible)

                                   Click(turnoff)
                                   Assert.Contains("shutdown stand-in: -s -t 0", Reported(StubLog, "shutdown stand-in: -s -t 0"))

                                   Click(turnoff, "Button2")
                                   Assert.NotSame(mainForm, WaitFor("Form1"))
                                   Assert.False(turnoff.Visible)
                               End Sub)
    End Sub

    <Fact>
    Public Sub RegistrationLeadsToUserAgreementAndBack()
        Launch("x86", "31", Sub()
                                Dim order As Form = WaitFor("order")
                                Click(order)
                                Dim serial As Form = WaitFor("Serial")
                                Assert.False(order.Visible)
                                Click(serial)
                                Dim useagree As Form = WaitFor("useagree")
                                Assert.False(serial.Visible)
                                Click(useagree)
                                Assert.NotSame(serial, WaitFor("Serial"))
                                Assert.False(useagree.Visible)
                            End Sub)
    End Sub
End Class
