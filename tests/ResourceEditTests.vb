''' <summary>
''' Tests the resource editor form. The tests pick a picture or sound from its menus, then start the
''' chosen editor on it, view it, or change the editor preferences and the texture pack. Pictures
''' show in the showFile box. A sound shows its name and the PicType resource instead. The outside
''' editors are recorder copies whose file argument Recorded reads back, and Answer is called before
''' each action that shows a dialog.
''' </summary>
Public Class ResourceEditTests
    Inherits UiTest

    Private ReadOnly resources As Resource_Edit = Forms.Resource_Edit

    <Fact>
    Public Sub PickingAPictureShowsItAndPickingASoundShowsTheSoundSign()
        resources.Show()
        ' On opening, the form shows the logo file.
        Assert.Equal(FilePixel("Logo.png"), Pixel(resources.showFile.BackgroundImage))
        ' Each tuple pairs a menu item with the picture file it should show.
        For Each pick In {(resources.MainThemeToolStripMenuItem, "Theme.png"), (resources.MainLogoToolStripMenuItem, "Logo.png"),
                          (resources.Head1ToolStripMenuItem, "Head1.png"), (resources.Head2ToolStripMenuItem, "Head2.png"), (resources.Head3ToolStripMenuItem, "Head3.png"),
                          (resources.Body1ToolStripMenuItem, "Body1.png"), (resources.Body2ToolStripMenuItem, "Body2.png"), (resources.Body3ToolStripMenuItem, "Body3.png"),
                          (resources.Legs1ToolStripMenuItem, "Legs1.png"), (resources.Legs2ToolStripMenuItem, "Legs2.png"), (resources.Legs3ToolStripMenuItem, "Legs3.png")}
            pick.Item1.PerformClick()
            Assert.Equal(FilePixel(pick.Item2), Pixel(resources.showFile.BackgroundImage))
        Next
        For Each pick In {(resources.Voice1ToolStripMenuItem, "Voice 1.wav"), (resources.Voice2ToolStripMenuItem, "Voice 2.wav"),
                          (resources.Voice3ToolStripMenuItem, "Voice 3.wav"), (resources.BuddyObjectToolStripMenuItem, "Buddy Object.wav")}
            pick.Item1.PerformClick()
            Assert.Equal(pick.Item2, resources.resourceName.Text)
            ' A sound has no picture, so the box shows the PicType resource and the label shows
            ' the sound's name.
            Assert.Equal(Pixel(Global.DesktopBuddyCreator.My.Resources.PicType), Pixel(resources.showFile.BackgroundImage))
        Next
    End Sub

    <Fact>
    Public Sub EditOpensThePickedFileAndCreateNewAnEmptyEditorOfItsKind()
        Settings.imagePref = Recorder("painter")
        Settings.soundPref = Recorder("recorder")
        resources.Show()
        ' The sound shown as "Voice 3.wav" is opened from the file BuddyVoice3.wav, so a shown
        ' name and a file name can differ.
        For Each pick In {(resources.Head2ToolStripMenuItem, Settings.imagePref, "Head2.png"), (resources.Voice3ToolStripMenuItem, Settings.soundPref, "BuddyVoice3.wav")}
            pick.Item1.PerformClick()
            Dim picked As Image = resources.showFile.BackgroundImage
            resources.startEdit.PerformClick()
            Assert.Equal(pick.Item3, Recorded(pick.Item2))
            Assert.Throws(Of ArgumentException)(Function() picked.Width) ' disposed, so its file is free for the editor
            ' Create New starts the same editor with no file, which Recorded reports as empty.
            resources.replaceNew.PerformClick()
            Assert.Equal("", Recorded(pick.Item2))
        Next
    End Sub

    <Fact>
    Public Sub ViewHandsAPictureToExplorerAndPlaysASound()
        Dim explorer As String = RecorderOnPath("explorer.exe")
        resources.Show()
        resources.BuddyObjectToolStripMenuItem.PerformClick()
        resources.viewFile.PerformClick()
        resources.MainLogoToolStripMenuItem.PerformClick()
        ' Only the picture goes to explorer, since viewing the object sound plays it, so explorer
        ' is expected to have been given Logo.png.
        resources.viewFile.PerformClick()
        Assert.Equal("Logo.png", Recorded(explorer))
    End Sub

    <Fact>
    Public Sub EditAndCreateNewShowTheirErrorWhenTheEditorIsMissing()
        Settings.imagePref = "no-such-image-editor"
        Settings.soundPref = "no-such-sound-editor"
        resources.Show()
        ' One picture and one sound each try Edit and Create New with missing editors, which gives
        ' four Error dialogs.
        For Each pick In {resources.Body1ToolStripMenuItem, resources.Voice1ToolStripMenuItem}
            pick.PerformClick()
            Answer("OK")
            resources.startEdit.PerformClick()
            Answer("OK")
            resources.replaceNew.PerformClick()
        Next
        Assert.Equal({"Error", "Error", "Error", "Error"}, Dialogs)
    End Sub

    <Fact>
    Public Sub PreferencesAskForTheEditorsAndResetRestoresTheDefaults()
        resources.Show()
        Answer("OK", "gimp")
        resources.ImageEditorToolStripMenuItem.PerformClick()
        Answer("OK", "audacity")
        resources.SoundEditorToolStripMenuItem.PerformClick()
        Assert.Equal({"gimp", "audacity"}, {Settings.imagePref, Settings.soundPref})
        ' Cancelling an input box keeps the earlier editor.
        Answer("Cancel")
        resources.ImageEditorToolStripMenuItem.PerformClick()
        Answer("Cancel")
        resources.SoundEditorToolStripMenuItem.PerformClick()
        Assert.Equal({"gimp", "audacity"}, {Settings.imagePref, Settings.soundPref})
        ' Reset restores the defaults mspaint.exe and sndrec32.exe.
        resources.PreferencesToolStripMenuItem1.PerformClick()
        Assert.Equal({"mspaint.exe", "sndrec32.exe"}, {Settings.imagePref, Settings.soundPref})
    End Sub

    <Fact>
    Public Sub TexturePacksChooseWhereThePartsComeFrom()
        resources.Show()
        ' Other sets rLocation False, while Classic Pack and Body Files set it True. Other comes
        ' between them, so each True is a change from False.
        For Each pack In {(resources.OtherToolStripMenuItem, False), (resources.ClassicPackToolStripMenuItem, True),
                          (resources.OtherToolStripMenuItem, False), (resources.BodyFilesToolStripMenuItem, True)}
            Answer("OK")
            pack.Item1.PerformClick()
            Assert.Equal(pack.Item2, Settings.rLocation)
        Next
        ' Every pack choice shows one dialog titled Warning:.
        Assert.Equal({"Warning:", "Warning:", "Warning:", "Warning:"}, Dialogs)
    End Sub

    <Fact>
    Public Sub HelpOpensTheHowToAndShowsQuickHelpAndIssuesAndCloseGoesBack()
        Dim wordpad As String = RecorderOnPath("Wordpad.exe")
        resources.Show()
        resources.ReadMeToolStripMenuItem.PerformClick()
        Assert.Equal("Read_Me.rtf", Recorded(wordpad))
        Answer("OK")
        resources.QuickHelpToolStripMenuItem.PerformClick()
        Answer("OK")
        resources.CurrentIssuesToolStripMenuItem.PerformClick()
        Assert.Equal({"Quick Help", "Known Issues"}, Dialogs)
        ' Close disposes this form and shows the main menu again.
        resources.CloseToolStripMenuItem.PerformClick()
        Assert.True(resources.IsDisposed)
        Assert.True(Forms.MainMenu.Visible)
    End Sub
End Class
