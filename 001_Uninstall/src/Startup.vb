' Starts an uninstall batch file minimized without waiting for it, then exits.
Option Strict On

Imports System.Windows.Forms

Module Startup
    <STAThread()>
    Public Sub Main()
        Call Shell("C:\Program Files\ElveNex\Geek In A Box - XP Trial\uninin.bat", AppWinStyle.MinimizedFocus, False, -1)
        Application.Exit()
    End Sub
End Module
