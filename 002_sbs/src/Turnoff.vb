''' <summary>
''' Either reopens a new main form and hides this one, or shuts the machine down immediately through
''' the shutdown command.
''' </summary>
Public Class Turnoff

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim mainForm As New Form1
        mainForm.Show()
        Me.Hide()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Shell("shutdown -s -t 0")
    End Sub
End Class
