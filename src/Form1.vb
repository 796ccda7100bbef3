''' <summary>
''' Serves as the main menu's code-behind and routes each click to another window. Every category
''' list holds exactly one item, and selecting it shows that category's window through its Visual
''' Basic default form instance. The buttons close this form, open the contact, submission or update
''' window, or launch a web address. The designer's WithEvents fields carry the Handles clauses that
''' bind these events. A default instance is reused while its window stays open and is created anew
''' after it has been closed and disposed.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()


    End Sub

    ''' <summary>
    ''' Close raises FormClosing and FormClosed and then disposes this non-modal form, so its
    ''' controls are unusable afterwards.
    ''' </summary>
    Private Sub Button20_Click(sender As System.Object, e As System.EventArgs) Handles Button20.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Form2.Show()


    End Sub

    Private Sub CheckedListBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)
        Form2.Show()


    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)


    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)


    End Sub

    Private Sub CheckedListBox2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Calling Show on a default instance that is already open only brings back the same window and
    ''' never stacks a duplicate.
    ''' </summary>
    Private Sub Button1_Click_1(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Form100.Show()

    End Sub

    ''' <summary>
    ''' The list holds one item at index 0. Every click on it raises this handler, the first and the
    ''' later ones alike, so a click after the window was closed opens it again.
    ''' </summary>
    Private Sub CheckedListBox1_SelectedIndexChanged_1(sender As System.Object, e As System.EventArgs) Handles CheckedListBox1.SelectedIndexChanged
        Form2.Show()

    End Sub

    Private Sub CheckedListBox16_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)


    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Form101.Show()

    End Sub


    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub CheckedListBox2_SelectedIndexChanged_1(sender As System.Object, e As System.EventArgs) Handles CheckedListBox2.SelectedIndexChanged
        Form3.Show()

    End Sub

    Private Sub CheckedListBox3_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CheckedListBox3.SelectedIndexChanged
        Form4.Show()

    End Sub

    Private Sub CheckedListBox4_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CheckedListBox4.SelectedIndexChanged
        Form5.Show()

    End Sub

    Private Sub CheckedListBox5_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CheckedListBox5.SelectedIndexChanged
        Form6.Show()

    End Sub

    ''' <summary>
    ''' Process.Start with a URL string hands it to the shell's registered handler, normally the
    ''' default browser. It throws a Win32Exception if no handler is registered.
    ''' </summary>
    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        System.Diagnostics.Process.Start("https://www.instagram.com/musicstudio.example")

    End Sub

    Private Sub CheckedListBox6_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CheckedListBox6.SelectedIndexChanged
        Form7.Show()

    End Sub

    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs)
        Form103.Show()

    End Sub

    Private Sub CheckedListBox7_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CheckedListBox7.SelectedIndexChanged
        Form8.Show()
    End Sub

    Private Sub CheckedListBox8_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CheckedListBox8.SelectedIndexChanged
        Form9.Show()
    End Sub

    ''' <summary>
    ''' List box numbers and form numbers do not line up here. CheckedListBox9 opens Form11 and
    ''' CheckedListBox17 opens Form12, so renumbering either side needs this mapping checked.
    ''' </summary>
    Private Sub CheckedListBox9_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CheckedListBox9.SelectedIndexChanged
        Form11.Show()
    End Sub
    Private Sub CheckedListBox17_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CheckedListBox17.SelectedIndexChanged
        Form12.Show()
    End Sub
    Private Sub CheckedListBox13_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CheckedListBox13.SelectedIndexChanged
        Form13.Show()
    End Sub

    Private Sub Label5_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click

    End Sub

    Private Sub CheckedListBox10_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CheckedListBox10.SelectedIndexChanged
        Form14.Show()
    End Sub

    ''' <summary>
    ''' Button7 is captioned Update and opens Form10.
    ''' </summary>
    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        Form10.Show()


    End Sub

    Private Sub CheckedListBox15_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CheckedListBox15.SelectedIndexChanged
        Form15.Show()
    End Sub

    Private Sub CheckedListBox11_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CheckedListBox11.SelectedIndexChanged
        Form16.Show()

    End Sub

    Private Sub CheckedListBox12_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CheckedListBox12.SelectedIndexChanged
        ' Türkü is the last list in the column and opens Form17, which ends the category mapping.
        Form17.Show()

    End Sub
End Class
