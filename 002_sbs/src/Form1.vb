Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim fms As New Turnoff
        fms.Show()
        Me.Hide()
    End Sub
End Class
