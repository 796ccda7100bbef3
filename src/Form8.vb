''' <summary>
''' Lyrics window whose scrolling panel holds exactly one embedded page form at a time, swapped in
''' by the song menu handlers below.
''' </summary>
Public Class Form8
    ''' <summary>
    ''' Every song choice comes through here. Clearing first removes whatever the panel held,
    ''' including the designer's title label and picture on the first choice, so only the new page
    ''' remains visible.
    ''' </summary>
    Sub switchPanel(ByVal panel As Form)
        Panel1.Controls.Clear()

        ' Windows Forms throws when a top-level form is added as a child control, so this must be
        ' set before the Add call.
        panel.TopLevel = False
        Panel1.Controls.Add(panel)
        ' An embedded form stays hidden until shown, even after being added to the panel.
        panel.Show()
    End Sub
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Me.Close()
    End Sub


    Private Sub BölemediFelekKuzumUzHToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BölemediFelekKuzumUzHToolStripMenuItem.Click
        ' Handler names do not match the menu texts; this item is labelled "ÇAY ELiNDEN ÖTEYE" in
        ' the designer. Each handler passes one fixed page to switchPanel.
        switchPanel(menu73)
    End Sub

    Private Sub GeldiGelinKinasiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeldiGelinKinasiToolStripMenuItem.Click
        switchPanel(menu74)
    End Sub

    Private Sub YüksekTepelereEvKurmasinlarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YüksekTepelereEvKurmasinlarToolStripMenuItem.Click
        switchPanel(menu75)
    End Sub

    Private Sub MISIRRIGURUTUNMUToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MISIRRIGURUTUNMUToolStripMenuItem.Click
        switchPanel(menu76)
    End Sub

    Private Sub NAZMiYEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NAZMiYEToolStripMenuItem.Click
        switchPanel(menu77)
    End Sub

    Private Sub NEDEDUNToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NEDEDUNToolStripMenuItem.Click
        switchPanel(menu78)
    End Sub

    Private Sub NiYAZiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NiYAZiToolStripMenuItem.Click
        switchPanel(menu79)
    End Sub

    Private Sub NURCANIMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NURCANIMToolStripMenuItem.Click
        switchPanel(menu80)
    End Sub

    Private Sub OYEMiNEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OYEMiNEToolStripMenuItem.Click
        switchPanel(menu81)
    End Sub

    Private Sub SUZANToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SUZANToolStripMenuItem.Click
        switchPanel(menu82)
    End Sub

    Private Sub TABANCAMINSAPIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TABANCAMINSAPIToolStripMenuItem.Click
        switchPanel(menu83)
    End Sub

  
    ''' <summary>
    ''' Nothing runs at load, so the panel starts with the designer's title label and picture.
    ''' </summary>
    Private Sub Form8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
