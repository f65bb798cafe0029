''' <summary>
''' Button1 opens a new Turnoff window and hides this one without closing it.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim turnoffForm As New Turnoff
        turnoffForm.Show()
        Me.Hide()
    End Sub
End Class
