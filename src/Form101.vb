''' <summary>
''' Lyrics submission window opened by the main menu's Şarkı Sözü Yolla button. Gönder hands a
''' mailto: address holding the song's name and lyrics to Process.Start, as Form1.Button8 does
''' with the web address.
''' </summary>
Public Class Form101

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        System.Diagnostics.Process.Start("mailto:info@musicstudio.example?subject=" & Uri.EscapeDataString(TextBox1.Text) & "&body=" & Uri.EscapeDataString(TextBox2.Text))
    End Sub

    Private Sub Button20_Click(sender As System.Object, e As System.EventArgs) Handles Button20.Click
        Me.Close()
    End Sub
End Class
