' Shows a splash form that, on load, reads the processor architecture from the machine's
' environment settings in the registry and decides what to do next. On a 64-bit reading it hides
' itself, shows a message and ends the process. On a 32-bit reading it reads a run count kept
' under HKEY_LOCAL_MACHINE\Software\sbt and turns it into a remaining-uses message in Label3.
' Opening that Software key for writing needs write access to the machine hive.
Imports Microsoft.Win32

Public Class Splash

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Only the two architecture strings listed are handled, in upper or lower case. Any other
    ''' value skips both cases and leaves Label3 blank on a visible splash.
    ''' </summary>
    Private Sub Splash_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The architecture comes from the machine-wide environment variables stored in the
        ' registry, not from the running process, so the value reflects the system rather than how
        ' this process was built.
        Dim environmentKey As RegistryKey = Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\Session Manager\Environment")
        Dim ver As Object = environmentKey.GetValue("PROCESSOR_ARCHITECTURE")
        Dim amd As String = "amd64"
        Dim x86 As String = "x86"
        Select Case LCase(ver)
            Case amd
                ' Hiding first keeps the splash from showing behind the message box.
                ' Application.Exit then closes every open form, and End stops main before it
                ' opens a window.
                Me.Hide()
                MessageBox.Show("Software is only runs on 32bit systems.")
                Application.Exit()
                End
            Case x86
                ' Each of these locals is a String holding the decimal text of the integer
                ' assigned, so two holds "1", three holds "2" and so on up to thirtytwo holding
                ' "31"; every name is one more than the number it holds.
                Dim two As String = 1
                Dim three As String = 2
                Dim four As String = 3
                Dim five As String = 4
                Dim six As String = 5
                Dim seven As String = 6
                Dim eight As String = 7
                Dim nine As String = 8
                Dim ten As String = 9
                Dim eleven As String = 10
                Dim twelve As String = 11
                Dim thirteen As String = 12
                Dim fourteen As String = 13
                Dim fifteen As String = 14
                Dim sixteen As String = 15
                Dim seventeen As String = 16
                Dim eighteen As String = 17
                Dim nineteen As String = 18
                Dim twenty As String = 19
                Dim twentyone As String = 20
                Dim twentytwo As String = 21
                Dim twentythree As String = 22
                Dim twentyfour As String = 23
                Dim twentyfive As String = 24
                Dim twentysix As String = 25
                Dim twentyseven As String = 26
                Dim twentyeight As String = 27
                Dim twentynine As String = 28
                Dim thirty As String = 29
                Dim thirtyone As String = 30
                Dim thirtytwo As String = 31
                ' This default stays when the stored count matches none of the cases below, such
                ' as a count of zero or one above 31.
                Label3.Text = "You have 30 uses left!"

                ' Software is opened writable so that CreateSubKey can create the sbt key on first
                ' run; CreateSubKey returns the existing key when it is already there.
                Dim reg As RegistryKey = Registry.LocalMachine.OpenSubKey("Software", True)
                Dim TimesTested As RegistryKey = reg.CreateSubKey("sbt")
                Dim strings As RegistryKey = TimesTested.CreateSubKey("timesrun")
                ' The value named timesrun is read from sbt itself, not from the timesrun subkey
                ' created on the line above, and GetValue returns Nothing when that value is
                ' absent.
                Dim run As Object = TimesTested.GetValue("timesrun")

                ' A stored count n maps to 31 minus n uses left: a count of 1 matches two and
                ' shows 30, a count of 5 matches six and shows 26, and a count of 31 matches
                ' thirtytwo and reports that the trial has expired.
                Select Case run
                    Case two
                        Label3.Text = "You have 30 uses left!"

                    Case three
                        Label3.Text = "You have 29 uses left!"

                    Case four
                        Label3.Text = "You have 28 uses left!"

                    Case five
                        Label3.Text = "You have 27 uses left!"

                    Case six
                        Label3.Text = "You have 26 uses left!"

                    Case seven
                        Label3.Text = "You have 25 uses left!"

                    Case eight
                        Label3.Text = "You have 24 uses left!"

                    Case nine
                        Label3.Text = "You have 23 uses left!"

                    Case ten
                        Label3.Text = "You have 22 uses left!"

                    Case eleven
                        Label3.Text = "You have 21 uses left!"

                    Case twelve
                        Label3.Text = "You have 20 uses left!"

                    Case thirteen
                        Label3.Text = "You have 19 uses left!"

                    Case fourteen
                        Label3.Text = "You have 18 uses left!"

                    Case fifteen
                        Label3.Text = "You have 17 uses left!"

                    Case sixteen
                        Label3.Text = "You have 16 uses left!"

                    Case seventeen
                        Label3.Text = "You have 15 uses left!"

                    Case eighteen
                        Label3.Text = "You have 14 uses left!"

                    Case nineteen
                        Label3.Text = "You have 13 uses left!"

                    Case twenty
                        Label3.Text = "You have 12 uses left!"

                    Case twentyone
                        Label3.Text = "You have 11 uses left!"

                    Case twentytwo
                        Label3.Text = "You have 10 uses left!"

                    Case twentythree
                        Label3.Text = "You have 9 uses left!"

                    Case twentyfour
                        Label3.Text = "You have 8 uses left!"

                    Case twentyfive
                        Label3.Text = "You have 7 uses left!"

                    Case twentysix
                        Label3.Text = "You have 6 uses left!"

                    Case twentyseven
                        Label3.Text = "You have 5 uses left!"

                    Case twentyeight
                        Label3.Text = "You have 4 uses left!"

                    Case twentynine
                        Label3.Text = "You have 3 uses left!"

                    Case thirty
                        Label3.Text = "You have 2 uses left!"

                    Case thirtyone
                        Label3.Text = "You have 1 use left!"

                    Case thirtytwo
                        ' Only the label changes here; this method neither closes the form nor
                        ' stops the application once the trial has expired.
                        Label3.Text = "Trial period has expired"

                End Select
        End Select
    End Sub
End Class
