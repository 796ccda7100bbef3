''' <summary>
''' Shows one song page at a time inside Panel1. Each title menu item's Click handler passes its own
''' page form to switchPanel, which empties the panel and embeds that form as a child control.
''' Button20 closes this window.
''' </summary>
Public Class Form3

    Public Sub switchPanel(ByVal panel As Form)
        ' Clearing first keeps only one page in the panel. The previous page is removed but not
        ' disposed, so the same form can be shown again later.
        Panel1.Controls.Clear()
        ' A form must stop being top-level before it can join another control's Controls
        ' collection, or Add throws.
        panel.TopLevel = False
        Panel1.Controls.Add(panel)
        ' A newly embedded form stays hidden until Show is called.
        panel.Show()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' Handlers are not in menu order: item 3 shows menu28 and item 4 shows menu29.
        switchPanel(menu29)
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        switchPanel(menu28)
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        switchPanel(menu30)
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        switchPanel(menu31)
    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        switchPanel(menu32)
    End Sub
    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        switchPanel(menu33)
    End Sub


    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        switchPanel(menu34)
    End Sub
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
