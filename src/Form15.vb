''' <summary>
''' Shows song lyrics pages inside this window. Each title under the menu's single drop-down sends
''' its click to switchPanel with one fixed page form, and switchPanel replaces whatever Panel1
''' holds with that form, embedded as a child control. Every handler shares Panel1 as the only
''' display area, so at most one page is shown at a time and the latest pick wins. The crimson
''' button closes the window.
''' </summary>
Public Class Form15
    ''' <summary>
    ''' Embeds a form in Panel1 instead of opening it as a separate window. Clearing first keeps
    ''' exactly one page in the panel. On the first pick this also removes the title label and
    ''' banner picture, and nothing here adds them back.
    ''' </summary>
    Sub switchPanel(ByVal panel As Form)
        Panel1.Controls.Clear()
        ' A form is top-level by default, and WinForms throws when a top-level control is added to
        ' another control's collection, so this flag must be cleared before the Add below.
        panel.TopLevel = False
        ' Panel1 has AutoScroll turned on, so a page larger than the panel can be scrolled instead
        ' of being cut off.
        Panel1.Controls.Add(panel)
        ' A form added as a child stays hidden until it is shown, so without this the panel would
        ' be left empty.
        panel.Show()
    End Sub
    ''' <summary>
    ''' The ampersand in this button's text makes Alt+P trigger it as well as a click.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each title handler passes one fixed page to switchPanel, with pages running from menu226 to
    ''' menu247 in menu order. Adding a title therefore takes a new menu item, a new page and a
    ''' handler like these.
    ''' </summary>
    Private Sub ACEMKIZIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ACEMKIZIToolStripMenuItem.Click
        switchPanel(menu226)
    End Sub

    Private Sub ACIÖLÜMGENCÖLÜMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ACIÖLÜMGENCÖLÜMToolStripMenuItem.Click
        switchPanel(menu227)
    End Sub

    ''' <summary>
    ''' Despite its short name, this item shows the title AÇMA PERDELERi.
    ''' </summary>
    Private Sub AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AToolStripMenuItem.Click
        switchPanel(menu228)
    End Sub

    Private Sub AÇMAZÜLÜFLERiNYARYARToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AÇMAZÜLÜFLERiNYARYARToolStripMenuItem.Click
        switchPanel(menu229)
    End Sub

    Private Sub ADALETiNBUMUDÜNYAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADALETiNBUMUDÜNYAToolStripMenuItem.Click
        switchPanel(menu230)
    End Sub

    Private Sub ADIBENDESAKLIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADIBENDESAKLIToolStripMenuItem.Click
        switchPanel(menu231)
    End Sub

    Private Sub ADINISENKOYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADINISENKOYToolStripMenuItem.Click
        switchPanel(menu232)
    End Sub

    Private Sub ADIYAMANToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADIYAMANToolStripMenuItem.Click
        switchPanel(menu233)
    End Sub

    Private Sub AĞLAMAYARAĞLAMAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AĞLAMAYARAĞLAMAToolStripMenuItem.Click
        switchPanel(menu234)
    End Sub

    Private Sub AĞLASAMIAĞLAMASAMIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AĞLASAMIAĞLAMASAMIToolStripMenuItem.Click
        switchPanel(menu235)
    End Sub

    Private Sub AĞLATMAGELEMGELEMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AĞLATMAGELEMGELEMToolStripMenuItem.Click
        switchPanel(menu236)
    End Sub

    Private Sub AĞLIYORUMKAHRIMDANToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AĞLIYORUMKAHRIMDANToolStripMenuItem.Click
        switchPanel(menu237)
    End Sub

    Private Sub AĞRIDAĞINETEĞiNDEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AĞRIDAĞINETEĞiNDEToolStripMenuItem.Click
        switchPanel(menu238)
    End Sub

    Private Sub AĞRIDAĞINDANAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AĞRIDAĞINDANAToolStripMenuItem.Click
        switchPanel(menu239)
    End Sub

    Private Sub AĞZINIYERiMBENToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AĞZINIYERiMBENToolStripMenuItem.Click
        switchPanel(menu240)
    End Sub

    Private Sub AHAYRILIKVAHAYRILIKToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AHAYRILIKVAHAYRILIKToolStripMenuItem.Click
        switchPanel(menu241)
    End Sub

    Private Sub AHBiRATAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AHBiRATAToolStripMenuItem.Click
        switchPanel(menu242)
    End Sub

    Private Sub AHGÖNLÜMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AHGÖNLÜMToolStripMenuItem.Click
        switchPanel(menu243)
    End Sub

    Private Sub AHLEYARToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AHLEYARToolStripMenuItem.Click
        switchPanel(menu244)
    End Sub

    Private Sub AHYALANDÜNYAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AHYALANDÜNYAToolStripMenuItem.Click
        switchPanel(menu245)
    End Sub

    Private Sub AHDIMOLSUNToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AHDIMOLSUNToolStripMenuItem.Click
        switchPanel(menu246)
    End Sub

    ''' <summary>
    ''' This is the last title in the drop-down. The menu's second top-level item, whose text is a
    ''' blank space, has no handler.
    ''' </summary>
    Private Sub AHNEYLEYIMGÖNÜLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AHNEYLEYIMGÖNÜLToolStripMenuItem.Click
        switchPanel(menu247)
    End Sub

    Private Sub Form15_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
