''' <summary>
''' Contact window opened by the main menu's Irtibat button.
''' </summary>
Public Class Form100

    Private Sub Button20_Click(sender As System.Object, e As System.EventArgs) Handles Button20.Click
        Me.Close()
    End Sub
End Class
