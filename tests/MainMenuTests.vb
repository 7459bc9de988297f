''' <summary>
''' Tests the main menu form. The tests cover its start-up pictures and loading the saved buddy.
''' They also cover the menu items that open the other forms or start outside programs. The outside
''' programs are copies of the recording program made by Recorder or RecorderOnPath, and Recorded
''' reads back the file each copy was asked to open. RunProgram is used where closing a form should
''' end the program.
''' </summary>
Public Class MainMenuTests
    Inherits UiTest

    <Fact>
    Public Sub StartShowsLogoInBodyAndThemeBehindWithHeadAndLegsHidden()
        Dim menu As MainMenu = Forms.MainMenu
        menu.Show()
        ' At start the body box shows the logo over the theme, and the head and leg boxes are
        ' hidden.
        Assert.Equal(FilePixel("Logo.png"), Pixel(menu.displayBody.Image))
        Assert.Equal(FilePixel("Theme.png"), Pixel(menu.displayArea.BackgroundImage))
        Assert.False(menu.displayHead.Visible)
        Assert.False(menu.displayLegs.Visible)
    End Sub

    <Fact>
    Public Sub LoadBuddyShowsSavedPartsFromFilesAndName()
        Settings.rLocation = False
        Settings.buddyName = "Zed"
        Dim menu As MainMenu = Forms.MainMenu
        menu.Show()
        For t As Integer = 1 To 3
            SetParts(t, t, t)
            menu.loadBuddy.PerformClick()
            ' Loading a buddy makes the head and leg boxes visible and fills all three from the
            ' files for type t.
            Assert.True(menu.displayHead.Visible AndAlso menu.displayLegs.Visible)
            AssertPartFiles(t, menu.displayHead.Image, menu.displayBody.Image, menu.displayLegs.Image)
        Next
        Assert.Equal("Buddy Name: Zed", menu.nameBar.Text)
    End Sub

    <Fact>
    Public Sub RunBuddyShowsTheBuddyAndTheProgramKeepsRunningAfterTheMenuCloses()
        Dim menu As MainMenu = Nothing
        RunProgram(Sub()
                       menu = Forms.MainMenu
                       menu.runBuddy.PerformClick()
                   End Sub,
                   Sub()
                       ' After the run button, the menu is disposed while the buddy is still
                       ' visible; the check then closes the buddy itself.
                       Assert.True(menu.IsDisposed)
                       Assert.True(Forms.DesktopBuddy.Visible)
                       Forms.DesktopBuddy.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub CloseEndsTheProgram()
        RunProgram(Sub() Forms.MainMenu.CloseToolStripMenuItem.PerformClick())
    End Sub

    <Fact>
    Public Sub SettingsAreSavedWhenTheProgramEnds()
        RunProgram(Sub()
                       Settings.buddyName = "Saved"
                       Forms.MainMenu.Close()
                   End Sub)
        ' The value is changed after the run and then reloaded, so reading "Saved" shows that the
        ' program stored its settings when it ended.
        Settings.buddyName = "Unsaved"
        Settings.Reload()
        Assert.Equal("Saved", Settings.buddyName)
    End Sub

    <Fact>
    Public Sub LoadBuddyLeavesThePicturesInPlaceForTypesOutsideOneToThree()
        Settings.rLocation = False
        Dim menu As MainMenu = Forms.MainMenu
        menu.Show()
        ' No part types are set in this test. The load leaves the logo in the body box and the
        ' head and leg boxes empty.
        menu.loadBuddy.PerformClick()
        Assert.Equal(FilePixel("Logo.png"), Pixel(menu.displayBody.Image))
        Assert.Null(menu.displayHead.Image)
        Assert.Null(menu.displayLegs.Image)
    End Sub

    <Fact>
    Public Sub EditBuddyOpensTheEditor()
        Forms.MainMenu.Show()
        Forms.MainMenu.newBuddy.PerformClick()
        Assert.True(Forms.Editor.Visible)
    End Sub

    <Fact>
    Public Sub RunMultipleStartsAnotherCopyByName()
        Forms.MainMenu.Show()
        Dim copy As String = Recorder("DesktopBuddyCreator")
        ' The current directory is set to the copy's folder so that starting the program by name
        ' finds this copy; an empty record means it got no file argument.
        Environment.CurrentDirectory = IO.Path.GetDirectoryName(copy)
        Forms.MainMenu.NewToolStripMenuItem.PerformClick()
        Assert.Equal("", Recorded(copy))
    End Sub

    <Fact>
    Public Sub ResetDataClearsNameAndPartsOnlyAfterYes()
        Settings.buddyName = "Zed"
        SetParts(1, 2, 3)
        Forms.MainMenu.Show()
        Answer("No")
        Forms.MainMenu.ResetToolStripMenuItem.PerformClick()
        ' No keeps the name and types; Yes clears the name to empty and every type to 0.
        Assert.Equal(New Object() {"Zed", 1, 2, 3}, New Object() {Settings.buddyName, Settings.headType, Settings.bodyType, Settings.legType})
        Answer("Yes")
        Forms.MainMenu.ResetToolStripMenuItem.PerformClick()
        Assert.Equal(New Object() {"", 0, 0, 0}, New Object() {Settings.buddyName, Settings.headType, Settings.bodyType, Settings.legType})
    End Sub

    <Fact>
    Public Sub AllResourcesOpensTheResourceEditor()
        Forms.MainMenu.Show()
        Forms.MainMenu.BuddyToolStripMenuItem.PerformClick()
        Assert.True(Forms.Resource_Edit.Visible)
    End Sub

    <Fact>
    Public Sub ImagesAndSoundStartTheChosenEditors()
        ' The image and sound editor settings name recorder copies, and both menu items start
        ' their editor with no file.
        Settings.imagePref = Recorder("painter")
        Settings.soundPref = Recorder("recorder")
        Forms.MainMenu.Show()
        Forms.MainMenu.ThemeToolStripMenuItem.PerformClick()
        Forms.MainMenu.SoundToolStripMenuItem.PerformClick()
        Assert.Equal("", Recorded(Settings.imagePref))
        Assert.Equal("", Recorded(Settings.soundPref))
    End Sub

    <Fact>
    Public Sub ImagesAndSoundShowTheirErrorWhenTheEditorIsMissing()
        ' Editor names that do not exist make each item show one Error dialog.
        Settings.imagePref = "no-such-image-editor"
        Settings.soundPref = "no-such-sound-editor"
        Forms.MainMenu.Show()
        Answer("OK")
        Forms.MainMenu.ThemeToolStripMenuItem.PerformClick()
        Answer("OK")
        Forms.MainMenu.SoundToolStripMenuItem.PerformClick()
        Assert.Equal({"Error", "Error"}, Dialogs)
    End Sub

    <Fact>
    Public Sub HelpShowsVersionAndCreditsAndOpensTheHowTo()
        Dim wordpad As String = RecorderOnPath("Wordpad.exe")
        Forms.MainMenu.Show()
        Answer("OK")
        Forms.MainMenu.BuildVersionToolStripMenuItem.PerformClick()
        Answer("OK")
        Forms.MainMenu.CreditsToolStripMenuItem.PerformClick()
        Forms.MainMenu.HowToToolStripMenuItem.PerformClick()
        Assert.Equal({"Build Version:", "Special Thanks"}, Dialogs)
        ' How-to hands Read_Me.rtf to Wordpad.exe, found through the path.
        Assert.Equal("Read_Me.rtf", Recorded(wordpad))
    End Sub
End Class
