''' <summary>
''' Button1 opens a new Serial window and hides this one without closing it.
''' </summary>
Public Class order

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim serialForm As New Serial
        serialForm.Show()
        Me.Hide()
    End Sub
End Class
