''' <summary>
''' Embeds lyrics pages in Panel1: each song item in the menu's drop-down passes its own form to
''' switchPanel, which empties Panel1 and hosts that form there as a child control. Panel1 is the
''' only state the handlers share, and each click replaces whatever it held before. Button20 closes
''' the window.
''' </summary>
Public Class Form12
    ''' <summary>
    ''' Afterwards Panel1 holds only the passed form. The title label and logo picture placed there
    ''' at design time are removed on the first call and are not put back.
    ''' </summary>
    Sub switchPanel(ByVal panel As Form)
        ' Clear removes the previous page from Panel1 but does not dispose it, so the same form
        ' can be passed in again later.
        Panel1.Controls.Clear()
        ' This must come before Add, because adding a form that is still top-level to a control
        ' collection throws an ArgumentException.
        panel.TopLevel = False
        Panel1.Controls.Add(panel)
        ' An added form stays hidden until Show is called, so without this line the panel would
        ' look empty.
        panel.Show()
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        ' Closes only this window. The designer's Dispose override then releases the components
        ' container.
        Me.Close()
    End Sub

    Private Sub ADIBAHTiYARToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADIBAHTiYARToolStripMenuItem.Click
        ' Each song handler below follows this pattern with its own page. Clicking the same item
        ' twice detaches that page and adds it again.
        switchPanel(menu124)
    End Sub

    Private Sub AGLADIKCAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AGLADIKCAToolStripMenuItem.Click
        switchPanel(menu125)
    End Sub

    Private Sub AĞLADIMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AĞLADIMToolStripMenuItem.Click
        switchPanel(menu126)
    End Sub

    Private Sub AĞLAMABEBEĞiMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AĞLAMABEBEĞiMToolStripMenuItem.Click
        switchPanel(menu127)
    End Sub

    Private Sub AYRILIĞINHEDiYESiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AYRILIĞINHEDiYESiToolStripMenuItem.Click
        switchPanel(menu128)
    End Sub

    Private Sub BEKLEBiZiISTANBULToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BEKLEBiZiISTANBULToolStripMenuItem.Click
        switchPanel(menu129)
    End Sub

    Private Sub BENiBULANNEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BENiBULANNEToolStripMenuItem.Click
        switchPanel(menu130)
    End Sub

    Private Sub BUADAMBENiMBABAMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BUADAMBENiMBABAMToolStripMenuItem.Click
        switchPanel(menu131)
    End Sub

    Private Sub BÜYÜDÜNBEBEĞiMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BÜYÜDÜNBEBEĞiMToolStripMenuItem.Click
        switchPanel(menu132)
    End Sub

    Private Sub ÇiÇEKÇiÇEKToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÇiÇEKÇiÇEKToolStripMenuItem.Click
        switchPanel(menu133)
    End Sub

    Private Sub DERSiMDÖRTDAĞIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DERSiMDÖRTDAĞIToolStripMenuItem.Click
        switchPanel(menu134)
    End Sub

    Private Sub DiDEMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiDEMToolStripMenuItem.Click
        switchPanel(menu135)
    End Sub

    Private Sub DOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DOToolStripMenuItem.Click
        switchPanel(menu136)
    End Sub

    Private Sub GiTMEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiTMEToolStripMenuItem.Click
        switchPanel(menu137)
    End Sub

    Private Sub HANiBENiMGENToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HANiBENiMGENToolStripMenuItem.Click
        switchPanel(menu138)
    End Sub

    Private Sub KAFAMASIKARGiDERiMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KAFAMASIKARGiDERiMToolStripMenuItem.Click
        switchPanel(menu139)
    End Sub

    Private Sub UDAĞLARDAKAROLSAYDiMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UDAĞLARDAKAROLSAYDiMToolStripMenuItem.Click
        switchPanel(menu140)
    End Sub

    Private Sub YAKAMOZToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YAKAMOZToolStripMenuItem.Click
        ' The last drop-down item follows the same pattern. Its page replaces whichever page was
        ' shown before.
        switchPanel(menu141)
    End Sub

    Private Sub Form12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
