''' <summary>
''' Form13 hosts the lyrics pages. Each song item in the "POP ( TIKLA OKU )" and "POP (2)" dropdowns
''' has a Click handler here that passes one fixed Form to switchPanel, which embeds that form in
''' Panel1 in place of whatever was shown before.
''' </summary>
Public Class Form13

    Private Sub Form13_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
    ' sub method call in menu bar 
    Public Sub switchPanel(ByVal panel As Form)
        ' Clear keeps Panel1 to one hosted page at a time. It removes the previous page without
        ' disposing it. On the first pick it also removes the designer's Label1 and PictureBox3,
        ' so that title text and image do not come back while this window stays open.
        Panel1.Controls.Clear()
        ' A Form is top-level by default, and adding a top-level control to another control's
        ' Controls collection throws, so this must run before Add. If Nothing is passed, this line
        ' throws NullReferenceException.
        panel.TopLevel = False
        ' The page is added with no Dock and no new Location, so it keeps its own Location inside
        ' Panel1. Because Panel1 has AutoScroll on, a page larger than 624x514 gets scroll bars
        ' instead of being cut off.
        Panel1.Controls.Add(panel)
        ' Show makes the embedded form visible; a form that has never been shown stays hidden
        ' after Add. Picking the same title twice still works, because Clear removed the form
        ' before it is added back.
        panel.Show()
    End Sub


    Private Sub Button20_Click(sender As System.Object, e As System.EventArgs) Handles Button20.Click
        ' Uses the same Form.Close path as the title-bar close box of this FixedToolWindow.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every song handler follows this pattern: one menu item, one fixed form, one switchPanel
    ''' call. The Handles clause does the wiring, not the method name.
    ''' </summary>
    Private Sub ABONEToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ABONEToolStripMenuItem.Click

        ' menu142 belongs to ABONE, the first POP item, and the numbers climb by one down the
        ' menus: ACAiPSiN is menu143, ACEMiBALIK is menu144.
        switchPanel(menu142)

    End Sub

    Private Sub ACAiPSiNToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ACAiPSiNToolStripMenuItem.Click
        switchPanel(menu143)

    End Sub

    ''' <summary>
    ''' The handler is named after the field, but the item's visible text is "ZOR DOSTUM". Go by the
    ''' Handles field when matching a title to its page.
    ''' </summary>
    Private Sub ACEMiBALIKToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ACEMiBALIKToolStripMenuItem.Click

        switchPanel(menu144)

    End Sub

    Private Sub ACILARAToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ACILARAToolStripMenuItem.Click

        switchPanel(menu145)

    End Sub

    ''' <summary>
    ''' This item displays "ŞiNANAY", not the title its name suggests.
    ''' </summary>
    Private Sub ADAVAPURUToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ADAVAPURUToolStripMenuItem.Click

        switchPanel(menu146)

    End Sub
    Private Sub ADAMOLMAToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ADAMOLMAToolStripMenuItem.Click

        switchPanel(menu147)

    End Sub

    Private Sub AFEDERSiNToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AFEDERSiNToolStripMenuItem.Click
        switchPanel(menu148)

    End Sub

    Private Sub AHBiRJOKERToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AHBiRJOKERToolStripMenuItem.Click
        switchPanel(menu150)

    End Sub

    Private Sub AHBUHAYATToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AHBUHAYATToolStripMenuItem.Click
        switchPanel(menu151)

    End Sub

    Private Sub AHGECELERToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AHGECELERToolStripMenuItem.Click
        switchPanel(menu152)

    End Sub

    ''' <summary>
    ''' AKDENiZ comes right after AHGECELER (menu152) but uses menu154. From here to the end, each
    ''' number is one higher than the item's position count would give.
    ''' </summary>
    Private Sub AKDENiZAKToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AKDENiZAKToolStripMenuItem.Click
        switchPanel(menu154)

    End Sub

    ''' <summary>
    ''' This handler sits apart from its neighbours in the source, but menu149 matches the eighth
    ''' POP item, "AĞZINI YERiM BEN", between AFEDERSiN (menu148) and AH BiR JOKER (menu150).
    ''' </summary>
    Private Sub AToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AToolStripMenuItem.Click
        switchPanel(menu149)

    End Sub

    Private Sub AKŞAMOLDUToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AKŞAMOLDUToolStripMenuItem.Click
        switchPanel(menu155)

    End Sub

    Private Sub ALLADIPULLADIToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ALLADIPULLADIToolStripMenuItem.Click
        switchPanel(menu156)

    End Sub

    Private Sub ALLAHVERSiNToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ALLAHVERSiNToolStripMenuItem.Click
        switchPanel(menu157)

    End Sub

    Private Sub AMAYALANIMYOKToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AMAYALANIMYOKToolStripMenuItem.Click
        switchPanel(menu158)

    End Sub

    ''' <summary>
    ''' The visible text is "CEVRiYE HANIM".
    ''' </summary>
    Private Sub AMANCEVRiYEToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AMANCEVRiYEToolStripMenuItem.Click
        switchPanel(menu159)

    End Sub

    Private Sub ANDIToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ANDIToolStripMenuItem.Click
        switchPanel(menu160)

    End Sub

    Private Sub ANSIZINÇEKTiNToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ANSIZINÇEKTiNToolStripMenuItem.Click
        switchPanel(menu161)

    End Sub

    Private Sub ARABENiToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ARABENiToolStripMenuItem.Click
        switchPanel(menu162)

    End Sub

    Private Sub ARABAToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ARABAToolStripMenuItem.Click
        switchPanel(menu163)

    End Sub

    Private Sub ARADINMIToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ARADINMIToolStripMenuItem.Click
        switchPanel(menu164)

    End Sub

    Private Sub ARAMASANARAMAToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ARAMASANARAMAToolStripMenuItem.Click
        switchPanel(menu165)

    End Sub

    ''' <summary>
    ''' ARNAVUT KALDIRIMI is the first POP (2) item. Its menu166 continues directly after ARAMASAN
    ''' ARAMA's menu165, the last item of the first dropdown.
    ''' </summary>
    Private Sub ARNAVUTKALDIRIMIToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ARNAVUTKALDIRIMIToolStripMenuItem.Click
        switchPanel(menu166)

    End Sub

    Private Sub ARTIKSEVMEYECEĞiMToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ARTIKSEVMEYECEĞiMToolStripMenuItem.Click
        switchPanel(menu167)

    End Sub

    Private Sub AŞKAYÜREKToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AŞKAYÜREKToolStripMenuItem.Click
        switchPanel(menu168)

    End Sub

    Private Sub AŞKIMAŞKIMToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AŞKIMAŞKIMToolStripMenuItem.Click
        switchPanel(menu169)

    End Sub

    Private Sub AŞKIMIZBURAYAKADARToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AŞKIMIZBURAYAKADARToolStripMenuItem.Click
        switchPanel(menu170)

    End Sub

    Private Sub AŞKINKANUNUToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AŞKINKANUNUToolStripMenuItem.Click
        switchPanel(menu171)

    End Sub

    Private Sub ASRINHATASIToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ASRINHATASIToolStripMenuItem.Click
        switchPanel(menu172)

    End Sub

    Private Sub ATEŞBÖCEToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ATEŞBÖCEToolStripMenuItem.Click
        switchPanel(menu173)

    End Sub

    Private Sub ATEŞiNiYOLLABANAToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ATEŞiNiYOLLABANAToolStripMenuItem.Click
        switchPanel(menu174)

    End Sub

    Private Sub ATEŞTEYiMATEŞTEToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ATEŞTEYiMATEŞTEToolStripMenuItem.Click
        switchPanel(menu175)

    End Sub

    Private Sub ATINBENiDENiZLEREToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ATINBENiDENiZLEREToolStripMenuItem.Click
        switchPanel(menu176)

    End Sub

    Private Sub AYINANMIYORUMToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AYINANMIYORUMToolStripMenuItem.Click
        switchPanel(menu177)

    End Sub

    Private Sub AYABENZERToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AYABENZERToolStripMenuItem.Click
        switchPanel(menu178)

    End Sub

    ''' <summary>
    ''' The only handler with a _1 suffix. It is wired through the Handles clause like the others,
    ''' so renaming it is harmless as long as that clause stays.
    ''' </summary>
    Private Sub AZARAZARToolStripMenuItem_Click_1(sender As System.Object, e As System.EventArgs) Handles AZARAZARToolStripMenuItem.Click
        switchPanel(menu179)

    End Sub

    Private Sub BARMENToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BARMENToolStripMenuItem.Click
        switchPanel(menu180)

    End Sub

    Private Sub BEBEToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BEBEToolStripMenuItem.Click
        switchPanel(menu181)

    End Sub

    Private Sub BEKARGEZELiMToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BEKARGEZELiMToolStripMenuItem.Click
        switchPanel(menu182)

    End Sub

    ''' <summary>
    ''' This is the last POP (2) item, so it gets menu186 even though its handler appears before the
    ''' three BENi handlers in the source.
    ''' </summary>
    Private Sub SeniUnutmayaÖmrümYeterMiToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SeniUnutmayaÖmrümYeterMiToolStripMenuItem.Click
        switchPanel(menu186)

    End Sub

    Private Sub BENiMIToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BENiMIToolStripMenuItem.Click
        switchPanel(menu183)

    End Sub

    Private Sub BENiMLEOYNAMAToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BENiMLEOYNAMAToolStripMenuItem.Click
        switchPanel(menu184)

    End Sub

    Private Sub BENiUNUTToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BENiUNUTToolStripMenuItem.Click
        ' BENi UNUT is the second-to-last POP (2) item, which gives it menu185.
        switchPanel(menu185)

    End Sub
End Class
