Public Class useagree

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim serialForm As New Serial
        serialForm.Show()
        ' Hidden rather than closed, so this form is not disposed.
        Me.Hide()
    End Sub
End Class
