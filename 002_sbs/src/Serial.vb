''' <summary>
''' Button1 opens a new useagree window and hides this one without closing it.
''' </summary>
Public Class Serial

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim useagreeForm As New useagree
        useagreeForm.Show()
        Me.Hide()
    End Sub
End Class
