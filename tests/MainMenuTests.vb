Public Class MainMenuTests
    Inherits UiTest

    <Fact>
    Public Sub StartShowsLogoInBodyAndThemeBehindWithHeadAndLegsHidden()
        Dim menu As MainMenu = Forms.MainMenu
        menu.Show()
        Assert.Equal(FilePixel("Logo.png"), Pixel(menu.displayBody.Image))
        Assert.Equal(FilePixel("Theme.png"), Pixel(menu.displayArea.BackgroundImage))
        Assert.False(menu.displayHead.Visible)
        Assert.False(menu.displayLegs.Visible)
    End Sub
End Class
