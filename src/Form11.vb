''' <summary>
''' Lyrics window in which every menu handler below passes one numbered form to switchPanel, so
''' Panel1 shows the lyrics of one title at a time while PictureBox1 stays fixed on the left.
''' </summary>
Public Class Form11

    ''' <summary>
    ''' The Load handler is wired but empty. All setup comes from InitializeComponent, so the panel
    ''' opens with the title label and picture placed there.
    ''' </summary>
    Private Sub Form11_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
       
    End Sub

    ''' <summary>
    ''' Hosts the given form inside Panel1 in place of whatever it held. The panel's AutoScroll lets
    ''' a lyrics form larger than 624 by 514 be scrolled rather than cut off.
    ''' </summary>
    Sub switchPanel(ByVal panel As Form)
      ' Clearing first keeps a single form in the panel. On the first call it also removes Label1
      ' and PictureBox3, and nothing here adds them back.
      Panel1.Controls.Clear()
        ' A form that is still top-level cannot be added to another control's Controls collection,
        ' so this must come before Add or Add throws.
        panel.TopLevel = False
        Panel1.Controls.Add(panel)
        ' A form placed in a panel stays hidden until Show is called, so without this the panel
        ' would look empty after the switch.
        panel.Show()
    End Sub

  
    ''' <summary>
    ''' Items in the first menu map, in menu order, to menu96 through menu116. Adding a title means
    ''' adding an item, a handler and the next numbered form.
    ''' </summary>
    Private Sub ADASAHiLERiNDEBEKLiYORUMToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ADASAHiLERiNDEBEKLiYORUMToolStripMenuItem.Click
      switchPanel(menu96)
    End Sub
   
    ''' <summary>
    ''' Closes this window, together with whichever lyrics form is currently hosted in Panel1.
    ''' </summary>
    Private Sub Button20_Click(sender As System.Object, e As System.EventArgs) Handles Button20.Click
        Me.Close()
    End Sub

    Private Sub ADANAToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ADANAToolStripMenuItem.Click
        switchPanel(menu97)
    End Sub

    Private Sub ADANAKÖPRÜBAToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ADANAKÖPRÜBAToolStripMenuItem.Click
        switchPanel(menu98)
    End Sub

    ''' <summary>
    ''' This item's name does not match its text: it shows "BEN DE iSTEREM" and opens menu99.
    ''' </summary>
    Private Sub AHMEDINMEHMEDiNToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AHMEDINMEHMEDiNToolStripMenuItem.Click
        switchPanel(menu99)
    End Sub

    Private Sub AMANINKELLEToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AMANINKELLEToolStripMenuItem.Click
        switchPanel(menu100)
    End Sub

    Private Sub ANTAKYAYAVARAYIMToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ANTAKYAYAVARAYIMToolStripMenuItem.Click
        switchPanel(menu101)
    End Sub

    Private Sub ANTEBINHAMAMLARIToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ANTEBINHAMAMLARIToolStripMenuItem.Click
        switchPanel(menu102)
    End Sub

    Private Sub ARABACIToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ARABACIToolStripMenuItem.Click
        switchPanel(menu103)
    End Sub

    Private Sub ARABADA5ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ARABADA5ToolStripMenuItem.Click
        switchPanel(menu104)
    End Sub

    Private Sub ARAPKIZIToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ARAPKIZIToolStripMenuItem.Click
        switchPanel(menu105)
    End Sub

    Private Sub ARPABUĞDAYToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ARPABUĞDAYToolStripMenuItem.Click
        switchPanel(menu106)
    End Sub

    Private Sub AŞIKSINToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AŞIKSINToolStripMenuItem.Click
        switchPanel(menu107)
    End Sub

    Private Sub ASLANMUSTAFAMToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ASLANMUSTAFAMToolStripMenuItem.Click
        switchPanel(menu108)
    End Sub

    Private Sub AYAŞToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AYAŞToolStripMenuItem.Click
        switchPanel(menu109)
    End Sub

    Private Sub AYVAToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AYVAToolStripMenuItem.Click
        switchPanel(menu110)
    End Sub

    Private Sub BACACILARToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BACACILARToolStripMenuItem.Click
        switchPanel(menu111)
    End Sub

    Private Sub BAĞAGELBOSTANAGELToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BAĞAGELBOSTANAGELToolStripMenuItem.Click
        switchPanel(menu112)
    End Sub

    Private Sub BANADERLERKÜLHANLIToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BANADERLERKÜLHANLIToolStripMenuItem.Click
        switchPanel(menu113)
    End Sub

    Private Sub BASBASPARALARILEYLAYAToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BASBASPARALARILEYLAYAToolStripMenuItem.Click
        switchPanel(menu114)
    End Sub

    Private Sub BASMADAToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BASMADAToolStripMenuItem.Click
        switchPanel(menu115)
    End Sub

    Private Sub BEKARGEZELiMToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BEKARGEZELiMToolStripMenuItem.Click
        switchPanel(menu116)
    End Sub

    ''' <summary>
    ''' The second menu starts here. Its numbering continues at menu117, right after the first menu
    ''' ended at menu116.
    ''' </summary>
    Private Sub BEYOToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BEYOToolStripMenuItem.Click
        switchPanel(menu117)
    End Sub

    Private Sub BiNDEREDENToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BiNDEREDENToolStripMenuItem.Click
        switchPanel(menu118)
    End Sub

    Private Sub BiNNAZToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BiNNAZToolStripMenuItem.Click
        switchPanel(menu119)
    End Sub

    Private Sub BiRARAKVERToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BiRARAKVERToolStripMenuItem.Click
        switchPanel(menu120)
    End Sub

    Private Sub BiRBiRiNEToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BiRBiRiNEToolStripMenuItem.Click
        switchPanel(menu121)
    End Sub

    ''' <summary>
    ''' This is the item titled "BiR ÇiFT SEVDALI BAKIŞIN", despite its short name.
    ''' </summary>
    Private Sub BiRToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BiRToolStripMenuItem.Click
        switchPanel(menu122)
    End Sub

    ''' <summary>
    ''' This is the last mapped title, so the second menu's seven items cover menu117 through
    ''' menu123.
    ''' </summary>
    Private Sub BiRDALDAIKiKiRAZToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BiRDALDAIKiKiRAZToolStripMenuItem.Click
        switchPanel(menu123)
    End Sub
End Class
