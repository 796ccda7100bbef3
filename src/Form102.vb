Public Class Form102

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' Shows Form1's default instance, so repeated clicks reuse one window while this welcome
        ' form stays open.
        Form1.Show()
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Close()
    End Sub
End Class
