''' <summary>
''' Form14 hosts the song menus, and every song item reaches the lyrics panel through switchPanel.
''' Each handler passes one fixed form, named menu187 to menu225, in the same order the items appear
''' in the two dropdowns.
''' </summary>
Public Class Form14
    ''' <summary>
    ''' Replaces whatever Panel1 shows with the given form. Panel1 starts out holding Label1 and
    ''' PictureBox3, the title, so the first call removes them and nothing here puts them back.
    ''' Clear only detaches the controls, so a song form shown earlier stays alive and can be added
    ''' again later. Picking the same song twice clears it and re-adds that same instance.
    ''' </summary>
    Sub switchPanel(ByVal panel As Form)
        Me.Panel1.Controls.Clear()
        ' A Form is top-level by default, and Windows Forms refuses to add a top-level control to
        ' another control's Controls collection, so this has to be set before the Add below.
        panel.TopLevel = False
        Me.Panel1.Controls.Add(panel)
        ' A form added as a child control is not visible until Show is called. It is placed at the
        ' panel's origin, and the panel's AutoScroll lets the user scroll to lyrics larger than
        ' the 624 by 514 area.
        panel.Show()
    End Sub
    ''' <summary>
    ''' Closes this form only; no other form is touched here.
    ''' </summary>
    Private Sub Button20_Click(sender As System.Object, e As System.EventArgs) Handles Button20.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The first ROMAN dropdown maps its 23 items to menu187 through menu209 in dropdown order. For
    ''' example, GAZOZCU is the 13th item, so it gets 187 + 12 = menu199. Inserting a song in the
    ''' middle means renumbering the forms passed by every later handler to keep that order.
    ''' </summary>
    Private Sub ABEKAYNANAToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ABEKAYNANAToolStripMenuItem.Click
        switchPanel(menu187)
    End Sub

    Private Sub ARABIMToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ARABIMToolStripMenuItem.Click
        switchPanel(menu188)
    End Sub

    Private Sub AYILANAGAZOZToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AYILANAGAZOZToolStripMenuItem.Click
        switchPanel(menu189)
    End Sub

    Private Sub BiZiMMAHALLEToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BiZiMMAHALLEToolStripMenuItem.Click
        switchPanel(menu190)
    End Sub

    Private Sub BURSANINUFAKTEFEKToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BURSANINUFAKTEFEKToolStripMenuItem.Click
        switchPanel(menu191)
    End Sub

    Private Sub ÇADIRIMINÜSTÜNEToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ÇADIRIMINÜSTÜNEToolStripMenuItem.Click
        switchPanel(menu192)
    End Sub

    Private Sub CAMKESTiCAMKESTiToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CAMKESTiCAMKESTiToolStripMenuItem.Click
        switchPanel(menu193)
    End Sub

    Private Sub CEMiLEMiNGEZDiĞiDAĞLARMEToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CEMiLEMiNGEZDiĞiDAĞLARMEToolStripMenuItem.Click
        switchPanel(menu194)
    End Sub

    ''' <summary>
    ''' From here to KARA ALi, each handler keeps the same one-step pattern. Only the form passed to
    ''' switchPanel differs.
    ''' </summary>
    Private Sub DEREGELiYORDEREToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DEREGELiYORDEREToolStripMenuItem.Click
        switchPanel(menu195)
    End Sub

    Private Sub DÜRÜYEMiNGÜĞÜMLERiToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DÜRÜYEMiNGÜĞÜMLERiToolStripMenuItem.Click
        switchPanel(menu196)
    End Sub

    Private Sub EVREŞEYOLLARIDARToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EVREŞEYOLLARIDARToolStripMenuItem.Click
        switchPanel(menu197)
    End Sub

    Private Sub FARKETMEZToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FARKETMEZToolStripMenuItem.Click
        switchPanel(menu198)
    End Sub

    Private Sub GAZOZCUToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GAZOZCUToolStripMenuItem.Click
        switchPanel(menu199)
    End Sub

    Private Sub GELANAYAToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GELANAYAToolStripMenuItem.Click
        switchPanel(menu200)
    End Sub

    Private Sub GEYiKHASANToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GEYiKHASANToolStripMenuItem.Click
        switchPanel(menu201)
    End Sub

    Private Sub GÜLALiToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GÜLALiToolStripMenuItem.Click
        switchPanel(menu202)
    End Sub

    Private Sub GÜMGÜMCAMAToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GÜMGÜMCAMAToolStripMenuItem.Click
        switchPanel(menu203)
    End Sub

    Private Sub HABERiNOLSUNToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HABERiNOLSUNToolStripMenuItem.Click
        switchPanel(menu204)
    End Sub

    Private Sub HAMAMCITEYZEToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HAMAMCITEYZEToolStripMenuItem.Click
        switchPanel(menu205)
    End Sub

    Private Sub HARBiROMANToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HARBiROMANToolStripMenuItem.Click
        switchPanel(menu206)
    End Sub

    Private Sub ILLEDEToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ILLEDEToolStripMenuItem.Click
        switchPanel(menu207)
    End Sub

    Private Sub IZMiRToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IZMiRToolStripMenuItem.Click
        switchPanel(menu208)
    End Sub

    ''' <summary>
    ''' KARA ALi is the last item of the first dropdown and ends that range at menu209. The second
    ''' dropdown continues the numbering with no gap.
    ''' </summary>
    Private Sub KARAALiToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles KARAALiToolStripMenuItem.Click
        switchPanel(menu209)
    End Sub

    ''' <summary>
    ''' The ROMAN (2) dropdown holds 16 items mapped to menu210 through menu225. KASIM PAŞA is its
    ''' first item, so its number follows straight on from the first dropdown's 209.
    ''' </summary>
    Private Sub KASIMPAToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles KASIMPAToolStripMenuItem.Click
        switchPanel(menu210)
    End Sub

    Private Sub KiMGÖRECEKToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles KiMGÖRECEKToolStripMenuItem.Click
        switchPanel(menu211)
    End Sub

    Private Sub KIZANCIKToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles KIZANCIKToolStripMenuItem.Click
        switchPanel(menu212)
    End Sub

    Private Sub KUDURKUDURToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles KUDURKUDURToolStripMenuItem.Click
        switchPanel(menu213)
    End Sub

    Private Sub LiMONCUToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles LiMONCUToolStripMenuItem.Click
        switchPanel(menu214)
    End Sub

    Private Sub MAHMUREHANIMToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MAHMUREHANIMToolStripMenuItem.Click
        switchPanel(menu215)
    End Sub

    Private Sub MASTiKAToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MASTiKAToolStripMenuItem.Click
        switchPanel(menu216)
    End Sub

    Private Sub MAViLiMToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MAViLiMToolStripMenuItem.Click
        switchPanel(menu217)
    End Sub

    ''' <summary>
    ''' This item's caption is spaced out letter by letter and its dropdown size is 253 wide instead
    ''' of 207. Its handler still follows the same numbering, as the 9th item of the second
    ''' dropdown, 210 + 8 = menu218.
    ''' </summary>
    Private Sub MUMYAKToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MUMYAKToolStripMenuItem.Click
        switchPanel(menu218)
    End Sub

    Private Sub MUMSÖNDÜToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MUMSÖNDÜToolStripMenuItem.Click
        switchPanel(menu219)
    End Sub

    Private Sub ODAYIBOYADIMSARIYAToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ODAYIBOYADIMSARIYAToolStripMenuItem.Click
        switchPanel(menu220)
    End Sub

    Private Sub ROMENToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ROMENToolStripMenuItem.Click
        switchPanel(menu221)
    End Sub

    Private Sub ŞAKŞUKAToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ŞAKŞUKAToolStripMenuItem.Click
        switchPanel(menu222)
    End Sub

    Private Sub SENDÜNYALARGÜZELiToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SENDÜNYALARGÜZELiToolStripMenuItem.Click
        switchPanel(menu223)
    End Sub

    Private Sub SÜPÜRGESiYONCADANToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SÜPÜRGESiYONCADANToolStripMenuItem.Click
        switchPanel(menu224)
    End Sub

    ''' <summary>
    ''' SÜRÜ SÜRÜ is the 16th and last item of the second dropdown: 210 + 15 = menu225. That is the
    ''' highest form number any handler passes to switchPanel.
    ''' </summary>
    Private Sub SÜRÜSÜRÜToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SÜRÜSÜRÜToolStripMenuItem.Click
        switchPanel(menu225)
    End Sub

    Private Sub Form14_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
