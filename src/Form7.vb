''' <summary>
''' Lyrics window for the Kına songs. Each menu handler passes one fixed page to switchPanel, which
''' shows it in Panel1 in place of whatever the panel held.
''' </summary>
Public Class Form7
    Sub switchPanel(ByVal panel As Form)
        Panel1.Controls.Clear()
        panel.TopLevel = False
        Panel1.Controls.Add(panel)
        panel.Show()
    End Sub
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Me.Close()
    End Sub

    Private Sub BölemediFelekKuzumUzHToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BölemediFelekKuzumUzHToolStripMenuItem.Click
        switchPanel(menu69)
    End Sub

    Private Sub GeldiGelinKinasiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeldiGelinKinasiToolStripMenuItem.Click
        switchPanel(menu70)
    End Sub

    Private Sub YüksekTepelereEvKurmasinlarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YüksekTepelereEvKurmasinlarToolStripMenuItem.Click
        switchPanel(menu71)
    End Sub
End Class
