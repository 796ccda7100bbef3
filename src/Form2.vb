Imports System.Windows

''' <summary>
''' Shows one song page at a time inside Panel1. Every song item in the two drop-down menus has a
''' Click handler that passes its page form, menu1 through menu27, to switchPanel, which empties
''' Panel1 and embeds that form as a child control. Panel1 is the only shared state, and after any
''' selection it holds exactly one page. The logo label and picture that the designer places in
''' Panel1 are removed by the first selection and are not restored.
''' </summary>
Public Class Form2
    Private Declare Function MessageBeep Lib "user32" (ByVal uType As Long) As Long

    ''' <summary>
    ''' The embedded page is a child control of this form, so it closes along with it rather than
    ''' staying open as a separate window.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Me.Close()
    End Sub
    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        menu1.Show()
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        menu2.Show()
    End Sub
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        menu3.Show()
    End Sub
    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        menu4.Show()
    End Sub
    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        menu5.Show()
    End Sub
    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        menu6.Show()
    End Sub
    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        menu7.Show()
    End Sub
    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        menu8.Show()
    End Sub
    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        menu9.Show()
    End Sub
    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        menu10.Show()
    End Sub
    Private Sub CheckedListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        menu1.Show()
    End Sub
    Private Sub LinkLabel17_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        menu1.Show()
    End Sub
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        menu2.Show()
    End Sub
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        menu3.Show()
    End Sub
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        menu4.Show()
    End Sub
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        menu5.Show()
    End Sub
    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        menu6.Show()
    End Sub
    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        menu7.Show()
    End Sub
    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        menu8.Show()
    End Sub
    Private Sub CheckBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        menu9.Show()
    End Sub
    Private Sub CheckBox10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        menu10.Show()
    End Sub
    Private Sub CheckBox11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        menu11.Show()
    End Sub
    Private Sub CheckBox12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        menu12.Show()
    End Sub
    Private Sub CheckBox13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        menu13.Show()
    End Sub
    Private Sub CheckBox14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        menu14.Show()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        switchPanel(menu1)
    End Sub
    Public Sub switchPanel(ByVal panel As System.Windows.Forms.Form)
        ' Clearing first keeps at most one page in the panel. Choosing the page already shown
        ' still works, since it is removed and then added again. Clear takes the controls out
        ' without disposing them, so an earlier page form is left intact for a later call.
        Panel1.Controls.Clear()
        ' A Form must stop being top-level before it can be added to another control's Controls
        ' collection. Adding it while TopLevel is True throws an ArgumentException, so this line
        ' must come before the Add.
        panel.TopLevel = False
        Panel1.Controls.Add(panel)
        ' A form added as a child stays hidden until shown, so without this call the panel would
        ' look empty. Panel1's AutoScroll adds scroll bars when the page is larger than 624 by
        ' 547.
        panel.Show()

    End Sub
    ''' <summary>
    ''' In the first drop-down, the page number follows the item's position, not the number in the
    ''' item's name. The first item, ToolStripMenuItem2, therefore opens menu1.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Call switchPanel(menu1)
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Call switchPanel(menu2)
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        Call switchPanel(menu3)
    End Sub

    ''' <summary>
    ''' There is no ToolStripMenuItem5, so the fourth item, ToolStripMenuItem6, opens menu4. Every
    ''' later ToolStripMenuItemN in the first menu opens menu(N-2), for example ToolStripMenuItem15
    ''' opens menu13.
    ''' </summary>
    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        Call switchPanel(menu4)
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        Call switchPanel(menu5)
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        Call switchPanel(menu6)
    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        Call switchPanel(menu7)
    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        Call switchPanel(menu8)
    End Sub

    ''' <summary>
    ''' The second top-level item only opens its drop-down of two songs. The heading itself shows no
    ''' page, so this handler does nothing.
    ''' </summary>
    Private Sub AnkaraHavalariToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnkaraHavalariToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Each handler is bound by its Handles clause, not by where it sits in the file. This
    ''' ToolStripMenuItem12 handler opening menu10 ahead of the ToolStripMenuItem11 handler changes
    ''' nothing.
    ''' </summary>
    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        Call switchPanel(menu10)
    End Sub

    ''' <summary>
    ''' Pages for the second menu continue the numbering after menu25, the first menu's last page:
    ''' Sevda Olmasaydı opens menu26 and Zühtü opens menu27.
    ''' </summary>
    Private Sub ZühtüToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZühtüToolStripMenuItem.Click
        Call switchPanel(menu27)
    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        Call switchPanel(menu9)
    End Sub

    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        Call switchPanel(menu11)
    End Sub

    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click
        Call switchPanel(menu12)
    End Sub

    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        Call switchPanel(menu13)
    End Sub

    ''' <summary>
    ''' From here on the first menu's items have descriptive names, but the numbering still follows
    ''' position. This is the fourteenth item, so it opens menu14.
    ''' </summary>
    Private Sub GızPınarBaşındaYatmışUyumuşYarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GızPınarBaşındaYatmışUyumuşYarToolStripMenuItem.Click
        Call switchPanel(menu14)
    End Sub

    Private Sub GördünmüGördünmüToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GördünmüGördünmüToolStripMenuItem.Click
        Call switchPanel(menu15)
    End Sub

    Private Sub HalimeninAşıklarıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HalimeninAşıklarıToolStripMenuItem.Click
        Call switchPanel(menu16)
    End Sub

    Private Sub HalkalıŞekerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HalkalıŞekerToolStripMenuItem.Click
        Call switchPanel(menu17)
    End Sub

    Private Sub HamÇökelekToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HamÇökelekToolStripMenuItem.Click
        Call switchPanel(menu18)
    End Sub

    Private Sub KaraKoyunGüderimToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KaraKoyunGüderimToolStripMenuItem.Click
        Call switchPanel(menu19)
    End Sub

    Private Sub KesikÇayırToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KesikÇayırToolStripMenuItem.Click
        Call switchPanel(menu20)
    End Sub

    Private Sub MisketToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MisketToolStripMenuItem.Click
        Call switchPanel(menu21)
    End Sub

    Private Sub MorKoyunToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MorKoyunToolStripMenuItem.Click
        Call switchPanel(menu22)
    End Sub

    ''' <summary>
    ''' Besides opening menu23, this is the only song item with a tooltip, which the designer loads
    ''' from the form's resources.
    ''' </summary>
    Private Sub PancarBToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PancarBToolStripMenuItem.Click
        Call switchPanel(menu23)
    End Sub

    Private Sub PilavdanSonraTatlıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PilavdanSonraTatlıToolStripMenuItem.Click
        Call switchPanel(menu24)
    End Sub

    ''' <summary>
    ''' Şeker oglan is the twenty-fifth and last item of the first menu, so menu25 is the highest
    ''' page that menu reaches.
    ''' </summary>
    Private Sub ŞekerOglanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ŞekerOglanToolStripMenuItem.Click
        Call switchPanel(menu25)
    End Sub

    Private Sub SevdaOlmasaydıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SevdaOlmasaydıToolStripMenuItem.Click
        Call switchPanel(menu26)
    End Sub

    ''' <summary>
    ''' Nothing runs on load, so Panel1 keeps the designer's logo label and picture until a song is
    ''' chosen.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub UserForm_Activate()
        MessageBeep(&H40)

    End Sub
End Class
