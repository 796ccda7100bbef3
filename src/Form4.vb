Public Class Form4
    Public Sub switchPanel(ByVal panel As System.Windows.Forms.Form)

        ' Clearing first keeps a single lyrics page in Panel1; after the first song choice this
        ' also removes the Label1 title and PictureBox1 placed there by the designer.
        Me.Panel1.Controls.Clear()
        ' Windows Forms will not add a top-level Form as a child control, so this must be set
        ' before the Add call below.
        panel.TopLevel = False
        Me.Panel1.Controls.Add(panel)
        panel.Show()
    End Sub
    Private Sub Button20_Click_1(sender As System.Object, e As System.EventArgs) Handles Button20.Click
        Me.Close()
    End Sub

    Private Sub ANKARAToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ANKARAToolStripMenuItem.Click

    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem3.Click
        ' My.Forms gives the project's default instance, so choosing the same song again shows
        ' that same form object.
        switchPanel(My.Forms.menu35)
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem4.Click
        switchPanel(My.Forms.menu36)
    End Sub

    Private Sub ToolStripMenuItem7_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem7.Click
        switchPanel(My.Forms.menu37)
    End Sub

    Private Sub ToolStripMenuItem9_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem9.Click
        switchPanel(My.Forms.menu38)
    End Sub

    Private Sub Form4_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
