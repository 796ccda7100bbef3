''' <summary>
''' Hosts the song pages inside Panel1. Every menu click hands one page form to switchPanel, which
''' puts it in place of whatever the panel held before, so the panel holds at most one page at a
''' time.
''' </summary>
Public Class Form16

    ''' <summary>
    ''' The form passed in must not be Nothing. The first call also removes the title label and
    ''' picture that the designer placed in Panel1, and nothing here puts them back.
    ''' </summary>
    Public Sub switchPanel(ByVal panel As Form)
        ' Clear detaches the previous page without disposing it, so a page shown earlier keeps its
        ' state and can be added again by a later click. Picking the page already shown removes it
        ' and adds it straight back.
        Panel1.Controls.Clear()
        ' A Form is top-level by default, and WinForms refuses to add a top-level form to another
        ' control's Controls collection, so this must come before the Add.
        panel.TopLevel = False
        Panel1.Controls.Add(panel)
        ' Show runs after Add so the page is drawn as a child at its own Location inside Panel1.
        ' Panel1's AutoScroll lets a page larger than 624x514 be scrolled.
        panel.Show()
    End Sub

    ''' <summary>
    ''' Closes this form. The button sits at the top right, on the same row as the menu strip.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Each song handler passes one page to switchPanel. The pages run from menu248 to menu271 in
    ''' the same order as the items in the drop-down, so adding a song takes a new menu item, a new
    ''' page and a handler here.
    ''' </summary>
    Private Sub ABENİMMORÇİÇEĞİMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ABENİMMORÇİÇEĞİMToolStripMenuItem.Click
        switchPanel(menu248)
    End Sub
    Private Sub ACILANBIRGÜLGIBIRASTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ACILANBIRGÜLGIBIRASTToolStripMenuItem.Click
        switchPanel(menu249)
    End Sub
    Private Sub AĞLAMADEĞMEZHAYATToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AĞLAMADEĞMEZHAYATToolStripMenuItem.Click
        switchPanel(menu250)
    End Sub
    Private Sub AĞLAMASEVDAMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AĞLAMASEVDAMToolStripMenuItem.Click
        switchPanel(menu251)
    End Sub
    Private Sub AGORAMEYHANESiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AGORAMEYHANESiToolStripMenuItem.Click
        switchPanel(menu252)
    End Sub
    Private Sub AHISTANBULAHISTANBULToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AHISTANBULAHISTANBULToolStripMenuItem.Click
        switchPanel(menu253)
    End Sub
    Private Sub AKASYALARAÇARKENToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AKASYALARAÇARKENToolStripMenuItem.Click
        switchPanel(menu254)
    End Sub
    Private Sub ANIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ANIToolStripMenuItem.Click
        switchPanel(menu255)
    End Sub
    Private Sub ANKARARÜZGARIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ANKARARÜZGARIToolStripMenuItem.Click
        switchPanel(menu256)
    End Sub
    Private Sub ANLATAMAMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ANLATAMAMToolStripMenuItem.Click
        switchPanel(menu257)
    End Sub
    Private Sub AŞKIMIZBİRROMANToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AŞKIMIZBİRROMANToolStripMenuItem.Click
        switchPanel(menu258)
    End Sub
    Private Sub AŞKLABAŞIMHOŞDEĞİLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AŞKLABAŞIMHOŞDEĞİLToolStripMenuItem.Click
        switchPanel(menu259)
    End Sub
    Private Sub ATKADEHiELiNDENToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ATKADEHiELiNDENToolStripMenuItem.Click
        switchPanel(menu260)
    End Sub
    Private Sub AYIRAMAZToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AYIRAMAZToolStripMenuItem.Click
        switchPanel(menu261)
    End Sub
    Private Sub BAGDATToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BAGDATToolStripMenuItem.Click
        switchPanel(menu262)
    End Sub
    Private Sub BEDDUAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BEDDUAToolStripMenuItem.Click
        switchPanel(menu263)
    End Sub
    Private Sub BENGELDiMMEYHANECiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BENGELDiMMEYHANECiToolStripMenuItem.Click
        switchPanel(menu264)
    End Sub
    Private Sub BENZEMEZKiMSESANAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BENZEMEZKiMSESANAToolStripMenuItem.Click
        switchPanel(menu265)
    End Sub
    Private Sub BiRCENNETiRBUDÜNYAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BiRCENNETiRBUDÜNYAToolStripMenuItem.Click
        switchPanel(menu266)
    End Sub
    Private Sub BiRDEMETYASEMENToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BiRDEMETYASEMENToolStripMenuItem.Click
        switchPanel(menu267)
    End Sub
    Private Sub BiRFiNCANKAHVEOLSANToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BiRFiNCANKAHVEOLSANToolStripMenuItem.Click
        switchPanel(menu268)
    End Sub
    Private Sub BiRIHTiMALDAHAVARToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BiRIHTiMALDAHAVARToolStripMenuItem.Click
        switchPanel(menu269)
    End Sub
    Private Sub BiRKADINTANIDIMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BiRKADINTANIDIMToolStripMenuItem.Click
        switchPanel(menu270)
    End Sub
    ''' <summary>
    ''' The last item of the drop-down, tied to menu271, the last page in the sequence.
    ''' </summary>
    Private Sub BiRSEVGiISTiYORUMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BiRSEVGiISTiYORUMToolStripMenuItem.Click
        switchPanel(menu271)
    End Sub
    Private Sub Form16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
