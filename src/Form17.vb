Public Class Form17

    ''' <summary>
    ''' Embeds the given form in Panel1 as the current page; every song handler below goes through
    ''' here, so after each call Panel1 holds only that one form.
    ''' </summary>
    Sub switchPanel(ByVal panel As Form)
        ' Clearing first removes the title label, the title picture and any page shown before, so
        ' pages never stack up; Clear does not dispose the removed controls.
        Panel1.Controls.Clear()
        ' A top-level form cannot be added to another control's Controls collection, so TopLevel
        ' must be False before the Add below.
        panel.TopLevel = False
        Panel1.Controls.Add(panel)

        ' Adding the form to Panel1 does not make it visible; Show is still needed to display the
        ' page.
        panel.Show()

    End Sub

    ''' <summary>
    ''' Closes only this window.
    ''' </summary>
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each song item maps to one page form passed to switchPanel, numbered in the menu's order.
    ''' </summary>
    Private Sub ARGUVANLIMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ARGUVANLIMToolStripMenuItem.Click
        switchPanel(menu272)
    End Sub

    Private Sub AYRILIKOLMASAYDIToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AYRILIKOLMASAYDIToolStripMenuItem.Click
        switchPanel(menu273)
    End Sub

    Private Sub BiRAYDOToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BiRAYDOToolStripMenuItem.Click
        switchPanel(menu274)
    End Sub

    Private Sub IŞTEGiDiYORUMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IŞTEGiDiYORUMToolStripMenuItem.Click
        switchPanel(menu275)
    End Sub

    Private Sub DAMÜSTÜNDEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DAMÜSTÜNDEToolStripMenuItem.Click
        switchPanel(menu276)
    End Sub

    Private Sub DERDiMEDERMANSINDAĞLARToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DERDiMEDERMANSINDAĞLARToolStripMenuItem.Click
        switchPanel(menu277)
    End Sub

    Private Sub DOSTUMDOSTUMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DOSTUMDOSTUMToolStripMenuItem.Click
        switchPanel(menu278)
    End Sub

    Private Sub EŞARBINIYANBAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EŞARBINIYANBAToolStripMenuItem.Click
        switchPanel(menu279)
    End Sub

    Private Sub GÜLÜMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GÜLÜMToolStripMenuItem.Click
        switchPanel(menu280)
    End Sub

    Private Sub ISIRGANToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ISIRGANToolStripMenuItem.Click
        switchPanel(menu281)
    End Sub

    Private Sub KARATRENToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KARATRENToolStripMenuItem.Click
        switchPanel(menu282)
    End Sub

    Private Sub KOZANOĞLUToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KOZANOĞLUToolStripMenuItem.Click
        switchPanel(menu283)
    End Sub

    Private Sub NEAĞLARSINBENiMToolStripMenuItem_Click(sender As Object, e As EventArgs)
        switchPanel(menu284)
    End Sub
End Class
