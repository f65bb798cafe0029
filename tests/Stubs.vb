Imports System.IO

''' <summary>Where the stand-ins of stubs/ lie, and what they report.</summary>
Module Stubs

    Function Folder(ByVal name As String) As String
        Dim root As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until Directory.Exists(Path.Combine(root, "stubs"))
            root = Path.GetDirectoryName(root.TrimEnd("/"c))
        Loop
        Return Path.Combine(root, "stubs", name)
    End Function

    ''' <summary>Waits up to five seconds for a stand-in to write the line, then returns what it wrote.</summary>
    Function Reported(ByVal log As String, ByVal line As String) As String
        For i As Integer = 1 To 100
            If File.ReadAllText(log).Contains(line) Then Exit For
            Threading.Thread.Sleep(50)
        Next
        Return File.ReadAllText(log)
    End Function
End Module
