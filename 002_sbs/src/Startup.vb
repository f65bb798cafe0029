' Counts program launches in the registry and decides which form to show. After a three-second
' splash, it builds the strings "2" through "31" and reads the timesrun value under
' HKEY_LOCAL_MACHINE\Software\sbt. It then writes the next string in that sequence and runs the
' main form. Once the stored value reaches "31", it runs the order form instead and stops
' advancing the count. The count, the comparisons and the stored values are all strings, so a
' match depends on exact text.
Option Strict Off
Option Explicit On 
Imports Microsoft.Win32
Module Startup


    ''' <summary>
    ''' Starts at zero on each launch and Main raises it to one, so the run strings are always built
    ''' from the same base.
    ''' </summary>
    Private intBtnClkCount As Integer

    <STAThread()> _
    Sub main()
        ' Update and DoEvents paint the splash before Sleep blocks this thread, since no message
        ' loop runs yet. The splash stays up three seconds.
        Dim splashForm As New Splash
        splashForm.Show()
        splashForm.Update()
        Application.DoEvents()
        System.Threading.Thread.Sleep(3000)
        splashForm.Opacity = 0.9
        splashForm.Close()
        ' The text box is never shown; it only carries the counter as text for the conversions
        ' below.
        Dim TextBox1 As New System.Windows.Forms.TextBox
        intBtnClkCount = intBtnClkCount + 1
        TextBox1.Text = (CStr(intBtnClkCount))

        Dim mainForm As Form1 = New Form1()

        Dim orderForm As order = New order()
        Dim find, run1, run2, run3, run4, run5, run6, run7, run8, run9, run10, run11, run12, run13, run14, run15, run16, run17, run18, run19, run20, run21, run22, run23, run24, run25, run26, run27, run28, run29, run30 As String

        find = ""

        ' With the text "1", run1 becomes "2" and run30 becomes "31", while find stays empty so it
        ' can match a missing value.
        run1 = CStr(CDbl(TextBox1.Text) + 1)
        run2 = CStr(CDbl(TextBox1.Text) + 2)
        run3 = CStr(CDbl(TextBox1.Text) + 3)
        run4 = CStr(CDbl(TextBox1.Text) + 4)
        run5 = CStr(CDbl(TextBox1.Text) + 5)
        run6 = CStr(CDbl(TextBox1.Text) + 6)
        run7 = CStr(CDbl(TextBox1.Text) + 7)
        run8 = CStr(CDbl(TextBox1.Text) + 8)
        run9 = CStr(CDbl(TextBox1.Text) + 9)
        run10 = CStr(CDbl(TextBox1.Text) + 10)
        run11 = CStr(CDbl(TextBox1.Text) + 11)
        run12 = CStr(CDbl(TextBox1.Text) + 12)
        run13 = CStr(CDbl(TextBox1.Text) + 13)
        run14 = CStr(CDbl(TextBox1.Text) + 14)
        run15 = CStr(CDbl(TextBox1.Text) + 15)
        run16 = CStr(CDbl(TextBox1.Text) + 16)
        run17 = CStr(CDbl(TextBox1.Text) + 17)
        run18 = CStr(CDbl(TextBox1.Text) + 18)
        run19 = CStr(CDbl(TextBox1.Text) + 19)
        run20 = CStr(CDbl(TextBox1.Text) + 20)
        run21 = CStr(CDbl(TextBox1.Text) + 21)
        run22 = CStr(CDbl(TextBox1.Text) + 22)
        run23 = CStr(CDbl(TextBox1.Text) + 23)
        run24 = CStr(CDbl(TextBox1.Text) + 24)
        run25 = CStr(CDbl(TextBox1.Text) + 25)
        run26 = CStr(CDbl(TextBox1.Text) + 26)
        run27 = CStr(CDbl(TextBox1.Text) + 27)
        run28 = CStr(CDbl(TextBox1.Text) + 28)
        run29 = CStr(CDbl(TextBox1.Text) + 29)
        run30 = CStr(CDbl(TextBox1.Text) + 30)
        Dim oreg As RegistryKey
        Dim intoreg As RegistryKey
        ' Write access lets SetValue below store the count, and writing under HKEY_LOCAL_MACHINE
        ' needs that right for the running user.
        oreg = Registry.LocalMachine.OpenSubKey("Software", True) 'true confirms write access
        ' CreateSubKey opens sbt if it already exists, so the stored count carries over between
        ' launches.
        intoreg = oreg.CreateSubKey("sbt")
        ' This creates a subkey named timesrun, which is separate from the timesrun value read and
        ' written below.
        intoreg.CreateSubKey("timesrun")
        ' On the first launch GetValue returns Nothing, which under Option Strict Off compares
        ' equal to the empty find string. Stored text other than "2" through "31" matches no case,
        ' so Main ends without showing any form.
        Select Case intoreg.GetValue("timesrun")
            Case Is = find
                intoreg.SetValue("timesrun", run1)
                ' Each case stores the next count before calling Application.Run, which blocks
                ' until the form closes; after that Main returns and the program exits.
                Application.Run(mainForm)
            Case Is = run1
                intoreg.SetValue("timesrun", run2)
                Application.Run(mainForm)
            Case Is = run2
                intoreg.SetValue("timesrun", run3)
                Application.Run(mainForm)
            Case Is = run3
                intoreg.SetValue("timesrun", run4)
                Application.Run(mainForm)
            Case Is = run4
                intoreg.SetValue("timesrun", run5)
                Application.Run(mainForm)
            Case Is = run5
                intoreg.SetValue("timesrun", run6)
                Application.Run(mainForm)
            Case Is = run6
                intoreg.SetValue("timesrun", run7)
                Application.Run(mainForm)
            Case Is = run7
                intoreg.SetValue("timesrun", run8)
                Application.Run(mainForm)
            Case Is = run8
                intoreg.SetValue("timesrun", run9)
                Application.Run(mainForm)
            Case Is = run9
                intoreg.SetValue("timesrun", run10)
                Application.Run(mainForm)
            Case Is = run10
                intoreg.SetValue("timesrun", run11)
                Application.Run(mainForm)
            Case Is = run11
                intoreg.SetValue("timesrun", run12)
                Application.Run(mainForm)
            Case Is = run12
                intoreg.SetValue("timesrun", run13)
                Application.Run(mainForm)
            Case Is = run13
                intoreg.SetValue("timesrun", run14)
                Application.Run(mainForm)
            Case Is = run14
                intoreg.SetValue("timesrun", run15)
                Application.Run(mainForm)
            Case Is = run15
                intoreg.SetValue("timesrun", run16)
                Application.Run(mainForm)
            Case Is = run16
                intoreg.SetValue("timesrun", run17)
                Application.Run(mainForm)
            Case Is = run17
                intoreg.SetValue("timesrun", run18)
                Application.Run(mainForm)
            Case Is = run18
                intoreg.SetValue("timesrun", run19)
                Application.Run(mainForm)
            Case Is = run19
                intoreg.SetValue("timesrun", run20)
                Application.Run(mainForm)
            Case Is = run20
                intoreg.SetValue("timesrun", run21)
                Application.Run(mainForm)
            Case Is = run21
                intoreg.SetValue("timesrun", run22)
                Application.Run(mainForm)
            Case Is = run22
                intoreg.SetValue("timesrun", run23)
                Application.Run(mainForm)
            Case Is = run23
                intoreg.SetValue("timesrun", run24)
                Application.Run(mainForm)
            Case Is = run24
                intoreg.SetValue("timesrun", run25)
                Application.Run(mainForm)
            Case Is = run25
                intoreg.SetValue("timesrun", run26)
                Application.Run(mainForm)
            Case Is = run26
                intoreg.SetValue("timesrun", run27)
                Application.Run(mainForm)
            Case Is = run27
                intoreg.SetValue("timesrun", run28)
                Application.Run(mainForm)
            Case Is = run28
                intoreg.SetValue("timesrun", run29)
                Application.Run(mainForm)
            Case Is = run29
                intoreg.SetValue("timesrun", run30)
                Application.Run(mainForm)
            ' An absent value and the values "2" through "30" each show the main form, thirty
            ' launches in all. After that "31" stays stored and only the order form appears.
            Case Is = run30
                Application.Run(orderForm)
        End Select
    End Sub
End Module
