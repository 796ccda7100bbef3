''' <summary>
''' Embeds the form picked from the song menu inside Panel1, replacing whatever the panel showed
''' before.
''' </summary>
Public Class Form9

    Private Sub Form9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Every menu handler goes through here, so Panel1 holds at most one embedded form at a time.
    ''' Picking the same song again clears it and then adds it back.
    ''' </summary>
    Public Sub switchPanel(ByVal panel As Form)

        ' Clearing also removes the designer's title label and picture, and they are not restored
        ' later. Controls.Clear takes controls out of the collection without disposing them.
        Panel1.Controls.Clear()

        ' A top-level form cannot be added to another control's Controls collection, so Add would
        ' throw without this step.
        panel.TopLevel = False

        Panel1.Controls.Add(panel)

        ' A form added as a child control stays hidden until it is shown.
        panel.Show()

    End Sub
    ''' <summary>
    ''' Close ends only this form, which runs the Dispose override in the designer code.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each menu item passes one fixed object to switchPanel. The handlers below follow the same
    ''' pattern, so adding a song needs a menu item, a handler and its target.
    ''' </summary>
    Private Sub ABLANKURBANOLSUNSANAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ABLANKURBANOLSUNSANAToolStripMenuItem.Click
        switchPanel(menu84)
    End Sub

    Private Sub AYVANINIRiSiNEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AYVANINIRiSiNEToolStripMenuItem.Click
        switchPanel(menu85)
    End Sub

    Private Sub BENDEÖZLEDIMBENDEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BENDEÖZLEDIMBENDEToolStripMenuItem.Click
        switchPanel(menu86)
    End Sub

    Private Sub BEYAZGÜLKIRMIZIGÜLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BEYAZGÜLKIRMIZIGÜLToolStripMenuItem.Click
        switchPanel(menu87)
    End Sub

    Private Sub BÜYÜKCEViZiNDiBiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BÜYÜKCEViZiNDiBiToolStripMenuItem.Click
        switchPanel(menu88)
    End Sub

    Private Sub ÇiLEBÜLBÜLÜMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÇiLEBÜLBÜLÜMToolStripMenuItem.Click
        switchPanel(menu89)
    End Sub

    Private Sub DÖNMELiSiNToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DÖNMELiSiNToolStripMenuItem.Click
        switchPanel(menu90)
    End Sub

    Private Sub ELiNiSALLASANToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ELiNiSALLASANToolStripMenuItem.Click
        switchPanel(menu91)
    End Sub

    Private Sub FESUBANALLAHToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FESUBANALLAHToolStripMenuItem.Click
        switchPanel(menu92)
    End Sub

    Private Sub GECELERToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GECELERToolStripMenuItem.Click
        switchPanel(menu93)
    End Sub

    Private Sub GÜLDÖKTÜMYOLLARINAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GÜLDÖKTÜMYOLLARINAToolStripMenuItem.Click
        switchPanel(menu94)
    End Sub

    Private Sub GÜLÜMBENiMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GÜLÜMBENiMToolStripMenuItem.Click
        ' The menu's order comes from the AddRange call in InitializeComponent, not from the order
        ' of these handlers.
        switchPanel(menu95)
    End Sub
End Class
