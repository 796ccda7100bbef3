''' <summary>
''' Hosts one lyrics page at a time inside Panel1. Each menu item's click handler passes its own
''' form, menu39 through menu46, to switchPanel, which empties Panel1 and embeds that form as a
''' child control, so a new choice always replaces the previous page. The close button only closes
''' this window.
''' </summary>
Public Class Form5

    ''' <summary>
    ''' Controls.Clear detaches controls without disposing them, so a page removed here can be shown
    ''' again later. The first call also removes Label1 and PictureBox3, and nothing puts them back.
    ''' TopLevel must be False before Add, because adding a top-level form as a child throws.
    ''' </summary>
    Sub switchPanel(ByVal panel As Form)
        Panel1.Controls.Clear()
        panel.TopLevel = False
        Panel1.Controls.Add(panel)
        ' A child form starts hidden, so Show is needed to make it appear.
        panel.Show()

    End Sub
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Me.Close()
    End Sub

    Private Sub AdanaCiftetelliToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdanaCiftetelliToolStripMenuItem.Click
        switchPanel(menu39)
    End Sub

    Private Sub AllahCezaniToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllahCezaniToolStripMenuItem.Click
        switchPanel(menu40)
    End Sub

    Private Sub AtGitsinToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtGitsinToolStripMenuItem.Click
        switchPanel(menu41)
    End Sub

    Private Sub AyvaninIrisineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AyvaninIrisineToolStripMenuItem.Click
        switchPanel(menu42)
    End Sub

    Private Sub DallamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DallamToolStripMenuItem.Click
        switchPanel(menu43)
    End Sub

    Private Sub FosforluCevriyeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FosforluCevriyeToolStripMenuItem.Click
        switchPanel(menu44)
    End Sub

    Private Sub HAYDiCiFTETELLiYEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HAYDiCiFTETELLiYEToolStripMenuItem.Click
        switchPanel(menu45)
    End Sub

    Private Sub HOPDEBAKiMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HOPDEBAKiMToolStripMenuItem.Click
        switchPanel(menu46)
    End Sub

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub
End Class
