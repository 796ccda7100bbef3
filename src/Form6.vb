''' <summary>
''' Hosts one song page at a time inside Panel1; every menu click goes through switchPanel, and
''' Button20 closes the window.
''' </summary>
Public Class Form6
    ''' <summary>
    ''' Embeds the given form as a child control of Panel1, at the form's own Location; Panel1 has
    ''' AutoScroll on, so a page larger than 624 by 547 pixels can be scrolled.
    ''' </summary>
    Public Sub switchPanel(ByVal panel As Form)

        ' Clearing first keeps only one page in the panel at a time. It also removes the
        ' designer's Label1 and PictureBox3, which nothing puts back. Clear does not dispose the
        ' controls it removes.
        Panel1.Controls.Clear()
        ' A form must stop being top-level before it can join another control's Controls
        ' collection; adding it while TopLevel is True throws an exception.
        panel.TopLevel = False
        ' If the same form was just removed by Clear, adding it again works, so choosing the same
        ' song twice still shows it.
        Panel1.Controls.Add(panel)
        ' An embedded form stays hidden until it is shown, so without this call the panel would
        ' stay empty.
        panel.Show()

    End Sub

    ''' <summary>
    ''' Closes this form, and with it the song page now embedded in Panel1, since that page is one
    ''' of its child controls.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Me.Close()
    End Sub

    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Each menu handler passes one fixed form to switchPanel. In menu order the items map to
    ''' menu47 through menu68, one form each and with no gaps.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        switchPanel(menu47)
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        switchPanel(menu48)
    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        switchPanel(menu49)
    End Sub

    Private Sub ALDANDIYARALDANDIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ALDANDIYARALDANDIToolStripMenuItem.Click
        switchPanel(menu50)
    End Sub

    Private Sub ARASDAVURDUMTESTiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ARASDAVURDUMTESTiToolStripMenuItem.Click
        switchPanel(menu51)
    End Sub

    Private Sub ARDAHANINYOLARINDAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ARDAHANINYOLARINDAToolStripMenuItem.Click
        switchPanel(menu52)
    End Sub

    Private Sub ASMAYAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ASMAYAToolStripMenuItem.Click
        switchPanel(menu53)
    End Sub

    Private Sub ATABARIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ATABARIToolStripMenuItem.Click
        switchPanel(menu54)
    End Sub

    Private Sub AYGiBiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AYGiBiToolStripMenuItem.Click
        switchPanel(menu55)
    End Sub

    Private Sub AYDiLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AYDiLToolStripMenuItem.Click
        switchPanel(menu56)
    End Sub

    Private Sub BERABERBERABERToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BERABERBERABERToolStripMenuItem.Click
        switchPanel(menu57)
    End Sub

    Private Sub BELALIYIMBELALIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BELALIYIMBELALIToolStripMenuItem.Click
        switchPanel(menu58)
    End Sub

    Private Sub BENCiFTATIMCiFTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BENCiFTATIMCiFTToolStripMenuItem.Click
        switchPanel(menu59)
    End Sub

    Private Sub BENDEISTEREMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BENDEISTEREMToolStripMenuItem.Click
        switchPanel(menu60)
    End Sub

    Private Sub BiNGÖLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BiNGÖLToolStripMenuItem.Click
        switchPanel(menu61)
    End Sub

    Private Sub BITLISINÖNÜNDEHANIMEYLEYLEYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BITLISINÖNÜNDEHANIMEYLEYLEYToolStripMenuItem.Click
        switchPanel(menu62)
    End Sub

    Private Sub BUTEPEKUMLUTEPEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BUTEPEKUMLUTEPEToolStripMenuItem.Click
        switchPanel(menu63)
    End Sub

    Private Sub BÜYÜKCEVIZINDIBI44HalayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BÜYÜKCEVIZINDIBI44HalayToolStripMenuItem.Click
        switchPanel(menu64)
    End Sub

    ''' <summary>
    ''' The item's name does not match its title: it is displayed as "CANEY  CANEY", and that title
    ''' opens menu65.
    ''' </summary>
    Private Sub PaldırKüldürHalayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PaldırKüldürHalayToolStripMenuItem.Click
        switchPanel(menu65)
    End Sub

    Private Sub CANiKOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CANiKOToolStripMenuItem.Click
        switchPanel(menu66)
    End Sub

    Private Sub CARiYARCARiYARToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CARiYARCARiYARToolStripMenuItem.Click
        switchPanel(menu67)
    End Sub

    Private Sub ÇekinHalayBaşınıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÇekinHalayBaşınıToolStripMenuItem.Click
        ' Last item in the dropdown. A new song needs a menu item in the designer, an entry in
        ' ANKARAToolStripMenuItem's DropDownItems and a handler like these.
        switchPanel(menu68)
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub
End Class
