''' <summary>
''' Tests the buddy editor form. Pressing a part button shows that part's picture file and stores
''' its type in Settings at once. Open shows the parts and name already in Settings, Save keeps
''' them, and Close returns to the main menu.
''' </summary>
Public Class EditorTests
    Inherits UiTest

    <Fact>
    Public Sub LoadShowsTheThemeAndNameSetsTheBuddysName()
        Dim editor As Editor = Forms.Editor
        editor.Show()
        Assert.Equal(FilePixel("Theme.png"), Pixel(editor.BackgroundImage))
        Answer("OK", "Zed")
        editor.editName.PerformClick()
        Assert.Equal("Zed", Settings.buddyName)
        ' The stored name shows in the info label after the "Buddy Name: " prefix.
        Assert.Equal("Buddy Name: Zed", editor.BuddyInfo.Text)
    End Sub

    <Fact>
    Public Sub EachPickShowsItsPictureAndStoresItsTypeAtOnce()
        Dim editor As Editor = Forms.Editor
        editor.Show()
        ' Each tuple holds the button, the picture file's base name, the picture box it fills and
        ' the name of the setting for its type.
        Dim picks = {(editor.choseHead1, "Head1", editor.displayHead, "headType"), (editor.choseHead2, "Head2", editor.displayHead, "headType"),
                     (editor.ChoseHead3, "Head3", editor.displayHead, "headType"), (editor.choseBody1, "Body1", editor.displayBody, "bodyType"),
                     (editor.choseBody2, "Body2", editor.displayBody, "bodyType"), (editor.choseBody3, "Body3", editor.displayBody, "bodyType"),
                     (editor.choseLegs1, "Legs1", editor.displayLegs, "legType"), (editor.choseLegs2, "Legs2", editor.displayLegs, "legType"),
                     (editor.choseLegs3, "Legs3", editor.displayLegs, "legType")}
        For Each pick In picks
            pick.Item1.PerformClick()
            Assert.Equal(FilePixel(pick.Item2 & ".png"), Pixel(pick.Item3.BackgroundImage))
            ' The expected type is read from the name: "Head2".Substring(4) is "2", which CInt
            ' turns into 2.
            Assert.Equal(CInt(pick.Item2.Substring(4)), Settings(pick.Item4))
        Next
    End Sub

    <Fact>
    Public Sub OpenShowsTheSavedPartsAndName()
        Settings.buddyName = "Zed"
        Dim editor As Editor = Forms.Editor
        editor.Show()
        For t As Integer = 1 To 3
            SetParts(t, t, t)
            ' Open re-reads the types set just above, so each pass shows the files for type t.
            editor.OpenToolStripMenuItem.PerformClick()
            AssertPartFiles(t, editor.displayHead.BackgroundImage, editor.displayBody.BackgroundImage, editor.displayLegs.BackgroundImage)
        Next
        Assert.Equal("Buddy Name: Zed", editor.BuddyInfo.Text)
    End Sub

    <Fact>
    Public Sub SaveShowsItsMessageThenKeepsWhatOpenReadWithThePicks()
        Settings.headType = 3
        Settings.legType = 2
        Settings.buddyName = "Zed"
        Dim editor As Editor = Forms.Editor
        editor.Show()
        editor.OpenToolStripMenuItem.PerformClick()
        editor.choseBody3.PerformClick()
        Answer("OK")
        editor.SaveToolStripMenuItem.PerformClick()
        Assert.Equal({"Buddy Creator"}, Dialogs)
        ' Open loaded head 3 and legs 2, and the body pick replaced the body with 3, so Save is
        ' expected to leave 3, 3, 2 and the name untouched.
        Assert.Equal(New Object() {3, 3, 2}, New Object() {Settings.headType, Settings.bodyType, Settings.legType})
        Assert.Equal("Zed", Settings.buddyName)
    End Sub

    <Fact>
    Public Sub CloseGoesBackToTheMainMenu()
        Dim editor As Editor = Forms.Editor
        editor.Show()
        editor.CloseToolStripMenuItem.PerformClick()
        ' Closing disposes the editor and shows the main menu again.
        Assert.True(editor.IsDisposed)
        Assert.True(Forms.MainMenu.Visible)
    End Sub
End Class
