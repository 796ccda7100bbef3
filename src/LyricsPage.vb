''' <summary>
''' One song's page, shown inside a category window's Panel1 by its switchPanel. Each menuN class in
''' Pages.vb passes the title of the menu item that opens it.
''' </summary>
Public MustInherit Class LyricsPage

    Protected Sub New(ByVal title As String)
        InitializeComponent()
        Label1.Text = title
    End Sub
End Class
