<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class WelcomeTests

    <Fact>
    Public Sub GirisShowsTheMainMenu()
        Dim welcome As New Form102()
        welcome.Show()
        CType(welcome.Controls.Find("Button3", True)(0), Button).PerformClick()
        Dim mainMenu = Application.OpenForms.OfType(Of Form1)().Single()
        Assert.True(mainMenu.Visible)
        mainMenu.Close()
        welcome.Close()
    End Sub
End Class
