' Drives the program's forms as a user would, all within one process, so parallel test runs are
' turned off for the assembly: every test reads the shared Application.OpenForms, and a form
' opened by one test would break another's single-form lookup. Each test creates a form, shows it,
' reaches controls by name through Find, triggers them with PerformClick or SelectedIndex, then
' checks which forms are open or what a control holds. xUnit disposes each test's instance
' afterwards, and Dispose closes whatever forms remain.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's windows, driven through their own forms and handlers: controls are reached by
''' name and clicked or selected as a user would.
''' </summary>
Public Class WindowTests
    Implements IDisposable

    ''' <summary>
    ''' Closes what a test left open, so that a failing test leaves no window for the next.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' The list is copied first because closing a form removes it from OpenForms, which would
        ' change the collection while it is being walked.
        For Each window In Application.OpenForms.Cast(Of Form)().ToList()
            window.Close()
        Next
    End Sub

    Private Shared Function Find(Of T As Control)(ByVal owner As Control, ByVal name As String) As T
        ' The search covers all nested controls. Single fails the test if no control, or more than
        ' one, has that name, so a renamed or duplicated control is caught rather than silently
        ' picked.
        Return CType(owner.Controls.Find(name, True).Single(), T)
    End Function

    Private Shared Function Shown(Of T As Form)() As T
        ' Single requires exactly one open form of type T, which holds only because earlier tests'
        ' forms were closed.
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    <Fact>
    Public Sub GirisShowsTheMainMenu()
        Dim welcome As New Form102()
        welcome.Show()
        Find(Of Button)(welcome, "Button3").PerformClick()
        Dim mainMenu = Shown(Of Form1)()
        Assert.True(mainMenu.Visible)
    End Sub

    <Fact>
    Public Sub EachCategoryListShowsItsWindow()
        ' Keys do not follow form numbers in order, for example CheckedListBox17 opens Form12 and
        ' CheckedListBox10 opens Form14, so each pairing is listed explicitly.
        Dim categories As New Dictionary(Of String, Type) From {
            {"CheckedListBox1", GetType(Form2)}, {"CheckedListBox2", GetType(Form3)},
            {"CheckedListBox3", GetType(Form4)}, {"CheckedListBox4", GetType(Form5)},
            {"CheckedListBox5", GetType(Form6)}, {"CheckedListBox6", GetType(Form7)},
            {"CheckedListBox7", GetType(Form8)}, {"CheckedListBox8", GetType(Form9)},
            {"CheckedListBox9", GetType(Form11)}, {"CheckedListBox17", GetType(Form12)},
            {"CheckedListBox13", GetType(Form13)}, {"CheckedListBox10", GetType(Form14)},
            {"CheckedListBox15", GetType(Form15)}, {"CheckedListBox11", GetType(Form16)},
            {"CheckedListBox12", GetType(Form17)}}
        Dim mainMenu As New Form1()
        mainMenu.Show()
        For Each category In categories
            ' Setting index 0 raises the list's selection handler as choosing the first entry
            ' would; an empty list throws here.
            Find(Of CheckedListBox)(mainMenu, category.Key).SelectedIndex = 0
            ' Matching the exact type, rather than using Single, keeps the count available so the
            ' failure message can name the list.
            Dim window = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType() Is category.Value).ToList()
            Assert.True(window.Count = 1 AndAlso window(0).Visible, category.Key & " did not show " & category.Value.Name)
            ' Closing each window before the next selection leaves only the main menu open between
            ' checks.
            window(0).Close()
        Next
    End Sub

    ''' <summary>
    ''' Walks every song item of every category window: each leaves exactly its own page in Panel1,
    ''' titled as the item reads, in place of what was there; choosing it again keeps that one page.
    ''' No two items open the same page.
    ''' </summary>
    <Fact>
    Public Sub EachSongItemShowsItsPageInPanel1()
        Dim windows As Form() = {New Form2(), New Form3(), New Form4(), New Form5(), New Form6(), New Form7(),
            New Form8(), New Form9(), New Form11(), New Form12(), New Form13(), New Form14(), New Form15(),
            New Form16(), New Form17()}
        Dim pages As New HashSet(Of Type)
        For Each window In windows
            window.Show()
            Dim panel = Find(Of Panel)(window, "Panel1")
            ' Each item is cast to ToolStripMenuItem, so any other kind of strip item would throw.
            For Each category As ToolStripMenuItem In Find(Of MenuStrip)(window, "MenuStrip1").Items
                For Each song As ToolStripMenuItem In category.DropDownItems
                    Dim title = window.Name & ": " & song.Text
                    song.PerformClick()
                    Assert.True(panel.Controls.Count = 1, title)
                    Dim page = panel.Controls(0)
                    ' The ampersand marks a mnemonic in menu text and is not drawn, so "&Rock" is
                    ' compared as "Rock".
                    Assert.Equal(song.Text.Replace("&", ""), Find(Of Label)(page, "Label1").Text)
                    ' HashSet.Add returns False when the type is already present, which flags two
                    ' items sharing one page class.
                    Assert.True(pages.Add(page.GetType()), title & " opens a page another item opens")
                    ' A second click must keep the same page instance, not add another or replace
                    ' it.
                    song.PerformClick()
                    Assert.True(panel.Controls.Count = 1 AndAlso panel.Controls(0) Is page, title & " chosen again")
                Next
            Next
            window.Close()
        Next
        ' Ties the total of distinct page types to a fixed count, so a page that is added or lost
        ' fails the test.
        Assert.Equal(281, pages.Count)
    End Sub

    <Fact>
    Public Sub IrtibatShowsTheContactAddresses()
        Dim mainMenu As New Form1()
        mainMenu.Show()
        Find(Of Button)(mainMenu, "Button1").PerformClick()
        Dim contact = Shown(Of Form100)()
        Dim text = Find(Of Label)(contact, "Label1").Text
        Assert.Contains("https://www.instagram.com/musicstudio.example", text)
        Assert.Contains("info@musicstudio.example", text)
    End Sub

    <Fact>
    Public Sub UpdateShowsTheInstalledVersion()
        Dim mainMenu As New Form1()
        mainMenu.Show()
        Find(Of Button)(mainMenu, "Button7").PerformClick()
        Dim update = Shown(Of Form10)()
        Assert.Contains("version 01.2026 Pro", Find(Of Label)(update, "Label1").Text)
    End Sub

    <Fact>
    Public Sub SarkiSozuYollaShowsNameAndLyricsBoxes()
        Dim mainMenu As New Form1()
        mainMenu.Show()
        Find(Of Button)(mainMenu, "Button5").PerformClick()
        Dim send = Shown(Of Form101)()
        Assert.False(Find(Of TextBox)(send, "TextBox1").Multiline)
        Assert.True(Find(Of TextBox)(send, "TextBox2").Multiline)
    End Sub

    <Fact>
    Public Sub Button20ClosesItsWindow()
        Dim windows As Form() = {New Form102(), New Form1(), New Form2(), New Form3(), New Form4(), New Form5(),
            New Form6(), New Form7(), New Form8(), New Form9(), New Form11(), New Form12(), New Form13(),
            New Form14(), New Form15(), New Form16(), New Form17(), New Form100(), New Form101(), New Form10()}
        For Each window In windows
            window.Show()
            Find(Of Button)(window, "Button20").PerformClick()
            ' A shown modeless form is disposed when closed, so a button that only hid the window
            ' would fail this check.
            Assert.True(window.IsDisposed, window.Name)
        Next
    End Sub
End Class
