''' <summary>
''' Update window opened by the main menu's Update button: the installed version and where newer
''' versions are published.
''' </summary>
Public Class Form10

    Private Sub Button20_Click(sender As System.Object, e As System.EventArgs) Handles Button20.Click
        Me.Close()
    End Sub
End Class
